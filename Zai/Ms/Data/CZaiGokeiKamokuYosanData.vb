' Defines a typed DataSet holding one table whose rows are keyed by a unique, non-null integer
' GokeiNaibuID. Each row also carries three integer and four string attributes, one Decimal
' NenYosanGaku amount, and twelve Decimal amounts named YosanGaku1 to YosanGaku12. The DataSet
' builds the table in InitClass, or rebuilds it from a schema during deserialization or XML
' reading. InitVars then caches the table and its columns by name, so it must run after the table
' and its columns exist; otherwise the cached references stay Nothing. Rows the table creates come
' from NewRowFromBuilder, so they are C_ZaiGokeiKamokuYosanRow objects that reach their cells
' through the column references cached on the table, and base row events are re-raised as typed
' events.
Imports System.Xml
Imports System.Xml.Schema
Imports Jalnorex.Ixvorio.Framework.Library

#Region "NEBULA Designer Generated Code"
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class CZaiGokeiKamokuYosanData
  Inherits DataSet

#Region "データセット識別子"

  ''' <summary>
  ''' InitClass assigns this constant as the DataSetName of a freshly built instance. Deserialized
  ''' or XML-read instances take the name carried by the incoming schema instead.
  ''' </summary>
  Public Const TypeDataSetId As String = "CZaiGokeiKamokuYosanData"

#End Region

  ''' <summary>
  ''' This is the cached typed table that the C_ZaiGokeiKamokuYosan property returns. InitClass and
  ''' InitVars set it. It becomes Nothing when InitVars runs while no table of that name exists, for
  ''' example after Reset.
  ''' </summary>
  Private tableC_ZaiGokeiKamokuYosan As C_ZaiGokeiKamokuYosanDataTable


  ''' <summary>
  ''' This constructor builds a new, empty instance: InitClass creates the table with all its
  ''' columns and its key before the collection-change handlers are attached. Because the handlers
  ''' come afterwards, adding the initial table does not call SchemaChanged.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    InitClass()

    '当面はこのままとする（特に自身のテーブルに変更操作に対する処理は規定なし）
    AddHandler Me.Tables.CollectionChanged, New _
        System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
    ' Relation changes also route to SchemaChanged, which reacts only to removals by re-resolving
    ' the cached table.
    AddHandler Me.Relations.CollectionChanged, New _
        System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)

  End Sub

  ''' <summary>
  ''' This is the deserialization constructor. It expects an "XmlSchema" string entry in info. When
  ''' the entry holds a schema, the structure is rebuilt from it; when the value is Nothing, the
  ''' default structure from InitClass is used. In both cases GetSerializationData then loads the
  ''' serialized data into whatever structure was built.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo _
                  , ByVal context As System.Runtime.Serialization.StreamingContext)
    MyBase.New()

    Dim strSchema As String = CType(info.GetValue("XmlSchema" _
                        , GetType(System.String)), System.String)
    If Not strSchema Is Nothing Then
      Dim objDs As DataSet = New DataSet()
      ' The schema is read into a scratch DataSet first so that its tables, columns and
      ' DataSet-level settings can be copied onto this instance.
      objDs.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
      ' The typed table is added only when the schema names it. If the name is absent, this
      ' instance ends up without the typed table, and the C_ZaiGokeiKamokuYosan property returns
      ' Nothing after InitVars.
      If Not (objDs.Tables("C_ZaiGokeiKamokuYosan") Is Nothing) Then
        ' The copy constructor carries over table-level settings only and adds no columns. The
        ' columns are added by the Merge below, because it uses MissingSchemaAction.Add against a
        ' table with the same name.
        Me.Tables.Add(New C_ZaiGokeiKamokuYosanDataTable(objDs.Tables("C_ZaiGokeiKamokuYosan")))
      End If

      ' These settings are copied from the schema so that the rebuilt DataSet keeps the serialized
      ' name, namespace, locale, case rule and constraint setting rather than the defaults set in
      ' InitClass.
      MyBase.DataSetName = objDs.DataSetName
      MyBase.Prefix = objDs.Prefix
      MyBase.Namespace = objDs.Namespace
      MyBase.Locale = objDs.Locale
      MyBase.CaseSensitive = objDs.CaseSensitive
      MyBase.EnforceConstraints = objDs.EnforceConstraints

      ' Merge matches the scratch table to the typed table by name. With MissingSchemaAction.Add,
      ' it adds the missing columns and constraints; passing False for preserveChanges lets
      ' incoming values overwrite existing ones.
      Me.Merge(objDs, False, System.Data.MissingSchemaAction.Add)
      ' InitVars has to follow Merge. Before the merge, the typed table has no columns, so
      ' resolving the column fields by name would leave them all Nothing.
      InitVars()
    Else
      InitClass()
    End If

    ' This loads the serialized data into whichever structure was set up above. That is why the
    ' schema or InitClass step must come first.
    GetSerializationData(info, context)

    '当面はこのままとする（特に自身のテーブルに変更操作に対する処理は規定なし）
    AddHandler Me.Tables.CollectionChanged, New _
        System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
    AddHandler Me.Relations.CollectionChanged, New _
        System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)

  End Sub

  ''' <summary>
  ''' This property returns the cached field without looking the table up again. After the table is
  ''' removed, it reflects the state left by the last InitVars call.
  ''' </summary>
  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property C_ZaiGokeiKamokuYosan() As C_ZaiGokeiKamokuYosanDataTable
    Get
      Return Me.tableC_ZaiGokeiKamokuYosan
    End Get
  End Property

  ''' <summary>
  ''' The base Clone copies structure but not data. InitVars then re-resolves the cached table and
  ''' column fields by name inside the clone, so the clone's typed accessors refer to its own table.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As CZaiGokeiKamokuYosanData = CType(MyBase.Clone(), CZaiGokeiKamokuYosanData)
    cln.InitVars()
    Return cln
  End Function

  ''' <summary>
  ''' Returning False keeps the Tables collection from being persisted as a property on its own. The
  ''' structure travels as the schema produced by GetSchemaSerializable instead.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' The same reasoning as for Tables applies to relations: they are carried by the schema rather
  ''' than persisted as a separate property.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' This reads schema and data from the reader in one pass into a scratch DataSet, then rebuilds
  ''' this instance the same way the deserialization constructor does: add the typed table, copy the
  ''' settings, merge, then call InitVars.
  ''' </summary>
  Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)

    ' Reset removes the existing tables first. Without it, adding a second table with the same
    ' name would fail. The removal fires SchemaChanged, which sets the cached table field to
    ' Nothing until InitVars runs at the end.
    Me.Reset()
    Dim objDs As DataSet = New DataSet()
    objDs.ReadXml(reader)
    ' When the incoming XML has no table of this name, no typed table is added. The Merge below
    ' can still bring in other tables as plain DataTables.
    If Not (objDs.Tables("C_ZaiGokeiKamokuYosan") Is Nothing) Then
      Me.Tables.Add(New C_ZaiGokeiKamokuYosanDataTable(objDs.Tables("C_ZaiGokeiKamokuYosan")))
    End If

    MyBase.DataSetName = objDs.DataSetName
    MyBase.Prefix = objDs.Prefix
    MyBase.Namespace = objDs.Namespace
    MyBase.Locale = objDs.Locale
    MyBase.CaseSensitive = objDs.CaseSensitive
    MyBase.EnforceConstraints = objDs.EnforceConstraints

    ' As in the deserialization constructor, this Merge adds the columns and copies the rows into
    ' the typed table that was just added.
    Me.Merge(objDs, False, System.Data.MissingSchemaAction.Add)
    InitVars()


  End Sub

  ''' <summary>
  ''' The schema is written to an in-memory stream and parsed back as an XmlSchema object. Passing
  ''' Nothing as the encoding leaves XmlTextWriter on its default UTF-8 output.
  ''' </summary>
  Protected Overrides Function GetSchemaSerializable() As XmlSchema

    Dim strem As New System.IO.MemoryStream()
    Me.WriteXmlSchema(New XmlTextWriter(strem, Nothing))
    ' The stream must be rewound after writing. Otherwise the reader would start at the end of the
    ' written schema and find nothing to parse.
    strem.Position = 0
    Return XmlSchema.Read(New XmlTextReader(strem), Nothing)
  End Function

  ''' <summary>
  ''' This resolves the table by name and caches it, then has the table re-resolve its own column
  ''' fields. If a table of that name exists but is not of the typed class, the CType conversion
  ''' fails with InvalidCastException.
  ''' </summary>
  Friend Sub InitVars()

    Me.tableC_ZaiGokeiKamokuYosan = CType(Me.Tables("C_ZaiGokeiKamokuYosan"), C_ZaiGokeiKamokuYosanDataTable)
    ' When the table is absent, the cached field stays Nothing and the column lookup is skipped,
    ' so this method does not throw on a DataSet without the table.
    If Not (Me.tableC_ZaiGokeiKamokuYosan Is Nothing) Then
      Me.tableC_ZaiGokeiKamokuYosan.InitVars()
    End If

  End Sub

  ''' <summary>
  ''' This sets up a new instance. The culture is fixed to en-US, comparisons are case-insensitive,
  ''' and constraints are enforced, so the unique key on GokeiNaibuID is checked on every row add or
  ''' change.
  ''' </summary>
  Private Sub InitClass()

    MyBase.DataSetName = TypeDataSetId
    MyBase.Prefix = ""
    MyBase.Locale = New System.Globalization.CultureInfo("en-US")
    MyBase.CaseSensitive = False
    MyBase.EnforceConstraints = True

    ' The table's parameterless constructor creates all 21 columns and the primary key before the
    ' table is added here.
    Me.tableC_ZaiGokeiKamokuYosan = New C_ZaiGokeiKamokuYosanDataTable()
    Me.Tables.Add(Me.tableC_ZaiGokeiKamokuYosan)

  End Sub

  ''' <summary>
  ''' This follows the ShouldSerialize-plus-property-name convention for the C_ZaiGokeiKamokuYosan
  ''' property. Returning False keeps that property from being persisted separately from the schema.
  ''' </summary>
  Private Function ShouldSerializeC_ZaiGokeiKamokuYosan() As Boolean
    Return False
  End Function


  ''' <summary>
  ''' This handler is attached to both the Tables and Relations collections. Only removals trigger a
  ''' refresh; an Add event is ignored, so a table added later by name is not cached until InitVars
  ''' is called explicitly.
  ''' </summary>
  Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)

    ' For example, Reset removes the typed table, this branch runs InitVars, and the cached field
    ' becomes Nothing because no table of that name remains.
    If e.Action = System.ComponentModel.CollectionChangeAction.Remove Then
      Me.InitVars()
    End If

  End Sub


  ''' <summary>
  ''' This is the signature of the four typed row events. It passes the typed event arguments
  ''' instead of the base DataRowChangeEventArgs.
  ''' </summary>
  Public Delegate Sub C_ZaiGokeiKamokuYosanRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiGokeiKamokuYosanRowChangeEvent)

  ''' <summary>
  ''' This typed table exposes its rows as C_ZaiGokeiKamokuYosanRow objects and enumerates the Rows
  ''' collection directly. The column fields below are the references the row accessors go through.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class C_ZaiGokeiKamokuYosanDataTable
    Inherits DataTable
    Implements System.Collections.IEnumerable


    ''' <summary>
    ''' The cached column references are filled either by InitClass, which creates the columns, or
    ''' by InitVars, which looks them up by name. A column that is missing at lookup time leaves its
    ''' field Nothing.
    ''' </summary>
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

    ''' <summary>
    ''' This constructor creates a complete table with its fixed name, all columns and the
    ''' GokeiNaibuID primary key.
    ''' </summary>
    Friend Sub New()
      MyBase.New("C_ZaiGokeiKamokuYosan")
      InitClass()
    End Sub

    ''' <summary>
    ''' This copy constructor is used when rebuilding from a schema. It copies CaseSensitive, Locale
    ''' and Namespace only when the source table overrides its DataSet's value, so inherited
    ''' settings stay inherited. The source table must belong to a DataSet, because its DataSet's
    ''' settings are read.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
        Me.CaseSensitive = table.CaseSensitive
      End If
      ' Locales are compared by their culture names, so two CultureInfo objects for the same
      ' culture count as equal here.
      If (table.Locale.ToString() <> table.DataSet.Locale.ToString()) Then
        Me.Locale = table.Locale
      End If
      If (table.Namespace <> table.DataSet.Namespace) Then
        Me.Namespace = table.Namespace
      End If
      ' Prefix, MinimumCapacity and DisplayExpression are copied unconditionally. No columns are
      ' created here; the caller's Merge supplies them.
      Me.Prefix = table.Prefix
      Me.MinimumCapacity = table.MinimumCapacity
      Me.DisplayExpression = table.DisplayExpression
    End Sub

    ''' <summary>
    ''' Count is hidden from designers with Browsable(False) and simply reports the number of rows,
    ''' including rows marked Deleted but not yet accepted.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' The Friend column accessors, this one and the twenty that follow, are how the row class
    ''' reaches its cells. They return the cached fields, which are Nothing if InitVars ran before
    ''' the columns existed.
    ''' </summary>
    Friend ReadOnly Property GokeiNaibuIDColumn() As DataColumn
      Get
        Return Me.columnGokeiNaibuID
      End Get
    End Property

    Friend ReadOnly Property GokeiCodeColumn() As DataColumn
      Get
        Return Me.columnGokeiCode
      End Get
    End Property

    Friend ReadOnly Property GokeiCodeCharColumn() As DataColumn
      Get
        Return Me.columnGokeiCodeChar
      End Get
    End Property

    Friend ReadOnly Property HyojiNameColumn() As DataColumn
      Get
        Return Me.columnHyojiName
      End Get
    End Property

    Friend ReadOnly Property HyoKbnColumn() As DataColumn
      Get
        Return Me.columnHyoKbn
      End Get
    End Property

    Friend ReadOnly Property LevelKbnColumn() As DataColumn
      Get
        Return Me.columnLevelKbn
      End Get
    End Property

    Friend ReadOnly Property SeifuKbnColumn() As DataColumn
      Get
        Return Me.columnSeifuKbn
      End Get
    End Property

    Friend ReadOnly Property ShukeisakiNaibuIDColumn() As DataColumn
      Get
        Return Me.columnShukeisakiNaibuID
      End Get
    End Property

    Friend ReadOnly Property NenYosanGakuColumn() As DataColumn
      Get
        Return Me.columnNenYosanGaku
      End Get
    End Property

    Friend ReadOnly Property YosanGaku1Column() As DataColumn
      Get
        Return Me.columnYosanGaku1
      End Get
    End Property

    Friend ReadOnly Property YosanGaku2Column() As DataColumn
      Get
        Return Me.columnYosanGaku2
      End Get
    End Property

    Friend ReadOnly Property YosanGaku3Column() As DataColumn
      Get
        Return Me.columnYosanGaku3
      End Get
    End Property

    Friend ReadOnly Property YosanGaku4Column() As DataColumn
      Get
        Return Me.columnYosanGaku4
      End Get
    End Property

    Friend ReadOnly Property YosanGaku5Column() As DataColumn
      Get
        Return Me.columnYosanGaku5
      End Get
    End Property

    Friend ReadOnly Property YosanGaku6Column() As DataColumn
      Get
        Return Me.columnYosanGaku6
      End Get
    End Property

    Friend ReadOnly Property YosanGaku7Column() As DataColumn
      Get
        Return Me.columnYosanGaku7
      End Get
    End Property

    Friend ReadOnly Property YosanGaku8Column() As DataColumn
      Get
        Return Me.columnYosanGaku8
      End Get
    End Property

    Friend ReadOnly Property YosanGaku9Column() As DataColumn
      Get
        Return Me.columnYosanGaku9
      End Get
    End Property

    Friend ReadOnly Property YosanGaku10Column() As DataColumn
      Get
        Return Me.columnYosanGaku10
      End Get
    End Property

    Friend ReadOnly Property YosanGaku11Column() As DataColumn
      Get
        Return Me.columnYosanGaku11
      End Get
    End Property

    Friend ReadOnly Property YosanGaku12Column() As DataColumn
      Get
        Return Me.columnYosanGaku12
      End Get
    End Property

    ''' <summary>
    ''' This indexer looks a row up by position in Rows and casts it to the typed row. An index
    ''' outside 0 to Count minus 1 raises the row collection's range error.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As C_ZaiGokeiKamokuYosanRow
      Get
        Return CType(Me.Rows(index), C_ZaiGokeiKamokuYosanRow)
      End Get
    End Property

    ''' <summary>
    ''' Each typed event is raised from the matching override below after the base handlers have
    ''' run, and only when at least one handler is attached.
    ''' </summary>
    Public Event C_ZaiGokeiKamokuYosanRowChanged As C_ZaiGokeiKamokuYosanRowChangeEventHandler
    Public Event C_ZaiGokeiKamokuYosanRowChanging As C_ZaiGokeiKamokuYosanRowChangeEventHandler
    Public Event C_ZaiGokeiKamokuYosanRowDeleted As C_ZaiGokeiKamokuYosanRowChangeEventHandler
    Public Event C_ZaiGokeiKamokuYosanRowDeleting As C_ZaiGokeiKamokuYosanRowChangeEventHandler

    ''' <summary>
    ''' The row must have been created by this table, for example through
    ''' NewC_ZaiGokeiKamokuYosanRow. Adding a row whose GokeiNaibuID duplicates an existing one, or
    ''' whose GokeiNaibuID is still null, fails because constraints are enforced.
    ''' </summary>
    Public Overloads Sub AddC_ZaiGokeiKamokuYosanRow(ByVal row As C_ZaiGokeiKamokuYosanRow)
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' The 21 arguments fill the row positionally through ItemArray, so their order must match the
    ''' column order in InitClass. For example, the ninth value lands in NenYosanGaku and the tenth
    ''' in YosanGaku1. The row is created before Rows.Add, so a duplicate GokeiNaibuID throws there
    ''' and the row is never added.
    ''' </summary>
    Public Overloads Function AddC_ZaiGokeiKamokuYosanRow(ByVal GokeiNaibuID As Integer, ByVal GokeiCode As Integer, ByVal GokeiCodeChar As String, ByVal HyojiName As String, ByVal HyoKbn As String, ByVal LevelKbn As Integer, ByVal SeifuKbn As String, ByVal ShukeisakiNaibuID As Integer, ByVal NenYosanGaku As Decimal, ByVal YosanGaku1 As Decimal, ByVal YosanGaku2 As Decimal, ByVal YosanGaku3 As Decimal, ByVal YosanGaku4 As Decimal, ByVal YosanGaku5 As Decimal, ByVal YosanGaku6 As Decimal, ByVal YosanGaku7 As Decimal, ByVal YosanGaku8 As Decimal, ByVal YosanGaku9 As Decimal, ByVal YosanGaku10 As Decimal, ByVal YosanGaku11 As Decimal, ByVal YosanGaku12 As Decimal) As C_ZaiGokeiKamokuYosanRow
      Dim rowC_ZaiGokeiKamokuYosanRow As C_ZaiGokeiKamokuYosanRow = CType(Me.NewRow(), C_ZaiGokeiKamokuYosanRow)
      rowC_ZaiGokeiKamokuYosanRow.ItemArray = New Object() {GokeiNaibuID, GokeiCode, GokeiCodeChar, HyojiName, HyoKbn, LevelKbn, SeifuKbn, ShukeisakiNaibuID, NenYosanGaku, YosanGaku1, YosanGaku2, YosanGaku3, YosanGaku4, YosanGaku5, YosanGaku6, YosanGaku7, YosanGaku8, YosanGaku9, YosanGaku10, YosanGaku11, YosanGaku12}
      Me.Rows.Add(rowC_ZaiGokeiKamokuYosanRow)
      Return rowC_ZaiGokeiKamokuYosanRow
    End Function

    ''' <summary>
    ''' Rows.Find searches the primary key that InitClass declares on GokeiNaibuID, and returns
    ''' Nothing when no row has that value.
    ''' </summary>
    Public Function FindByGokeiNaibuID(ByVal GokeiNaibuID As Integer) As C_ZaiGokeiKamokuYosanRow
      Return CType(Me.Rows.Find(New Object() {GokeiNaibuID}), C_ZaiGokeiKamokuYosanRow)
    End Function

    ''' <summary>
    ''' Enumerating the table yields the same objects as Rows, in row order, including rows marked
    ''' Deleted.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator()
    End Function

    ''' <summary>
    ''' The base Clone copies the structure into a new instance made by CreateInstance. InitVars
    ''' then points the clone's column fields at the clone's own columns rather than at this
    ''' table's.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As C_ZaiGokeiKamokuYosanDataTable = CType(MyBase.Clone(), C_ZaiGokeiKamokuYosanDataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' Base operations that copy the table call this method to create the new instance, so copies
    ''' stay of the typed class and keep producing typed rows.
    ''' </summary>
    Protected Overrides Function CreateInstance() As DataTable
      Return New C_ZaiGokeiKamokuYosanDataTable()
    End Function

    ''' <summary>
    ''' Each column is looked up by its exact name. DataColumnCollection returns Nothing for a name
    ''' that is not present, so a schema missing a column leaves that field Nothing, and the row
    ''' accessors for it then fail.
    ''' </summary>
    Friend Sub InitVars()
      Me.columnGokeiNaibuID = Columns("GokeiNaibuID")
      Me.columnGokeiCode = Columns("GokeiCode")
      Me.columnGokeiCodeChar = Columns("GokeiCodeChar")
      Me.columnHyojiName = Columns("HyojiName")
      Me.columnHyoKbn = Columns("HyoKbn")
      Me.columnLevelKbn = Columns("LevelKbn")
      Me.columnSeifuKbn = Columns("SeifuKbn")
      Me.columnShukeisakiNaibuID = Columns("ShukeisakiNaibuID")
      Me.columnNenYosanGaku = Columns("NenYosanGaku")
      Me.columnYosanGaku1 = Columns("YosanGaku1")
      Me.columnYosanGaku2 = Columns("YosanGaku2")
      Me.columnYosanGaku3 = Columns("YosanGaku3")
      Me.columnYosanGaku4 = Columns("YosanGaku4")
      Me.columnYosanGaku5 = Columns("YosanGaku5")
      Me.columnYosanGaku6 = Columns("YosanGaku6")
      Me.columnYosanGaku7 = Columns("YosanGaku7")
      Me.columnYosanGaku8 = Columns("YosanGaku8")
      Me.columnYosanGaku9 = Columns("YosanGaku9")
      Me.columnYosanGaku10 = Columns("YosanGaku10")
      Me.columnYosanGaku11 = Columns("YosanGaku11")
      Me.columnYosanGaku12 = Columns("YosanGaku12")
    End Sub

    ''' <summary>
    ''' The order in which columns are added here fixes the ItemArray order used by
    ''' AddC_ZaiGokeiKamokuYosanRow. GokeiNaibuID is position 0 and YosanGaku12 is position 20.
    ''' </summary>
    Private Sub InitClass()
      Me.columnGokeiNaibuID = New DataColumn("GokeiNaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnGokeiNaibuID)
      Me.columnGokeiCode = New DataColumn("GokeiCode", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnGokeiCode)
      Me.columnGokeiCodeChar = New DataColumn("GokeiCodeChar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnGokeiCodeChar)
      Me.columnHyojiName = New DataColumn("HyojiName", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnHyojiName)
      Me.columnHyoKbn = New DataColumn("HyoKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnHyoKbn)
      Me.columnLevelKbn = New DataColumn("LevelKbn", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnLevelKbn)
      Me.columnSeifuKbn = New DataColumn("SeifuKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnSeifuKbn)
      Me.columnShukeisakiNaibuID = New DataColumn("ShukeisakiNaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnShukeisakiNaibuID)
      Me.columnNenYosanGaku = New DataColumn("NenYosanGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnNenYosanGaku)
      Me.columnYosanGaku1 = New DataColumn("YosanGaku1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnYosanGaku1)
      Me.columnYosanGaku2 = New DataColumn("YosanGaku2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnYosanGaku2)
      Me.columnYosanGaku3 = New DataColumn("YosanGaku3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnYosanGaku3)
      Me.columnYosanGaku4 = New DataColumn("YosanGaku4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnYosanGaku4)
      Me.columnYosanGaku5 = New DataColumn("YosanGaku5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnYosanGaku5)
      Me.columnYosanGaku6 = New DataColumn("YosanGaku6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnYosanGaku6)
      Me.columnYosanGaku7 = New DataColumn("YosanGaku7", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnYosanGaku7)
      Me.columnYosanGaku8 = New DataColumn("YosanGaku8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnYosanGaku8)
      Me.columnYosanGaku9 = New DataColumn("YosanGaku9", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnYosanGaku9)
      Me.columnYosanGaku10 = New DataColumn("YosanGaku10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnYosanGaku10)
      Me.columnYosanGaku11 = New DataColumn("YosanGaku11", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnYosanGaku11)
      Me.columnYosanGaku12 = New DataColumn("YosanGaku12", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnYosanGaku12)
      ' Passing True makes this unique constraint the table's primary key. That key is what
      ' Rows.Find and FindByGokeiNaibuID search.
      Me.Constraints.Add(New UniqueConstraint("CZaiGokeiKamokuYosanDataKey1", New DataColumn() {Me.columnGokeiNaibuID}, True))
      ' GokeiNaibuID is the only column that rejects DBNull. It is therefore the only column with
      ' no IsNull or SetNull helper on the row class.
      Me.columnGokeiNaibuID.AllowDBNull = False
      Me.columnGokeiNaibuID.Unique = True
    End Sub

    ''' <summary>
    ''' This returns a detached typed row with every cell at its default, DBNull. GokeiNaibuID must
    ''' be set before the row is added, or the add fails on the non-null rule.
    ''' </summary>
    Public Function NewC_ZaiGokeiKamokuYosanRow() As C_ZaiGokeiKamokuYosanRow
      Return CType(Me.NewRow(), C_ZaiGokeiKamokuYosanRow)
    End Function

    ''' <summary>
    ''' The base NewRow calls this factory, which is why every row created by this table is a
    ''' C_ZaiGokeiKamokuYosanRow that the typed casts accept.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New C_ZaiGokeiKamokuYosanRow(builder)
    End Function

    ''' <summary>
    ''' Reporting the typed row class lets the base table allocate typed row arrays that match
    ''' NewRowFromBuilder.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(C_ZaiGokeiKamokuYosanRow)
    End Function

    ''' <summary>
    ''' Base RowChanged handlers run first. The typed event then wraps the same row, cast to the
    ''' typed class, together with the same action.
    ''' </summary>
    Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
      MyBase.OnRowChanged(e)
      If (Not (Me.C_ZaiGokeiKamokuYosanRowChangedEvent) Is Nothing) Then
        RaiseEvent C_ZaiGokeiKamokuYosanRowChanged(Me, New C_ZaiGokeiKamokuYosanRowChangeEvent(CType(e.Row, C_ZaiGokeiKamokuYosanRow), e.Action))
      End If
    End Sub

    ''' <summary>
    ''' RowChanging is raised before the change is committed. An exception from a typed handler
    ''' propagates out of the operation that was changing the row.
    ''' </summary>
    Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
      MyBase.OnRowChanging(e)
      If (Not (Me.C_ZaiGokeiKamokuYosanRowChangingEvent) Is Nothing) Then
        RaiseEvent C_ZaiGokeiKamokuYosanRowChanging(Me, New C_ZaiGokeiKamokuYosanRowChangeEvent(CType(e.Row, C_ZaiGokeiKamokuYosanRow), e.Action))
      End If
    End Sub

    ''' <summary>
    ''' This fires after a row has been marked Deleted. The typed event still receives the row
    ''' object, but reading its current values may fail once it is deleted.
    ''' </summary>
    Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
      MyBase.OnRowDeleted(e)
      If (Not (Me.C_ZaiGokeiKamokuYosanRowDeletedEvent) Is Nothing) Then
        RaiseEvent C_ZaiGokeiKamokuYosanRowDeleted(Me, New C_ZaiGokeiKamokuYosanRowChangeEvent(CType(e.Row, C_ZaiGokeiKamokuYosanRow), e.Action))
      End If
    End Sub

    ''' <summary>
    ''' This fires before deletion, while the row's values can still be read through the typed
    ''' properties.
    ''' </summary>
    Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
      MyBase.OnRowDeleting(e)
      If (Not (Me.C_ZaiGokeiKamokuYosanRowDeletingEvent) Is Nothing) Then
        RaiseEvent C_ZaiGokeiKamokuYosanRowDeleting(Me, New C_ZaiGokeiKamokuYosanRowChangeEvent(CType(e.Row, C_ZaiGokeiKamokuYosanRow), e.Action))
      End If
    End Sub

    ''' <summary>
    ''' Rows.Remove takes the row out of the table immediately rather than marking it Deleted, so no
    ''' deletion remains to be carried forward by AcceptChanges or change tracking.
    ''' </summary>
    Public Sub RemoveC_ZaiGokeiKamokuYosanRow(ByVal row As C_ZaiGokeiKamokuYosanRow)
      Me.Rows.Remove(row)
    End Sub

  End Class

  ''' <summary>
  ''' This typed row pairs each column with two properties. The N-prefixed property passes the raw
  ''' cell value, DBNull included. The plain property converts the value through NullReplace and
  ''' adds IsNull and SetNull helpers for each nullable column.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class C_ZaiGokeiKamokuYosanRow
    Inherits DataRow

    ''' <summary>
    ''' The owning typed table is captured once at construction, so every accessor reaches its
    ''' column through that table's cached column fields.
    ''' </summary>
    Private tableC_ZaiGokeiKamokuYosan As C_ZaiGokeiKamokuYosanDataTable

    ''' <summary>
    ''' Only the table's NewRowFromBuilder calls this constructor, and the builder ties the row to
    ''' that table.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      Me.tableC_ZaiGokeiKamokuYosan = CType(Me.Table, C_ZaiGokeiKamokuYosanDataTable)
    End Sub


    ''' <summary>
    ''' Each N-prefixed property reads the cell as Object, which can be DBNull.Value, and writes any
    ''' Object. The column's Int32 type conversion is applied on write, and the non-null rule on
    ''' GokeiNaibuID is enforced.
    ''' </summary>
    Public Property NGokeiNaibuID() As Object
      Get
        Return Me(Me.tableC_ZaiGokeiKamokuYosan.GokeiNaibuIDColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiGokeiKamokuYosan.GokeiNaibuIDColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' The getter converts through NullReplace.NInt without a Try block, so any exception from that
    ''' conversion reaches the caller unchanged.
    ''' </summary>
    Public Property GokeiNaibuID() As Integer
      Get
        Return NullReplace.NInt(Me(Me.tableC_ZaiGokeiKamokuYosan.GokeiNaibuIDColumn.ColumnName))
      End Get
      Set(ByVal Value As Integer)
        Me(Me.tableC_ZaiGokeiKamokuYosan.GokeiNaibuIDColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' This property gives raw access to GokeiCode; pair it with IsGokeiCodeNull or
    ''' SetGokeiCodeNull when DBNull must be distinguished from a number.
    ''' </summary>
    Public Property NGokeiCode() As Object
      Get
        Return Me(Me.tableC_ZaiGokeiKamokuYosan.GokeiCodeColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiGokeiKamokuYosan.GokeiCodeColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' The getter converts through NullReplace.NInt. An InvalidCastException from that conversion
    ''' is rethrown as a StrongTypingException that keeps the original exception as its inner
    ''' exception.
    ''' </summary>
    Public Property GokeiCode() As Integer
      Get
        Try
          Return NullReplace.NInt(Me(Me.tableC_ZaiGokeiKamokuYosan.GokeiCodeColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Integer)
        Me(Me.tableC_ZaiGokeiKamokuYosan.GokeiCodeColumn.ColumnName) = Value
      End Set
    End Property

    Public Property NGokeiCodeChar() As Object
      Get
        Return Me(Me.tableC_ZaiGokeiKamokuYosan.GokeiCodeCharColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiGokeiKamokuYosan.GokeiCodeCharColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' String columns convert through NullReplace.NStr with the same translation of
    ''' InvalidCastException into StrongTypingException.
    ''' </summary>
    Public Property GokeiCodeChar() As String
      Get
        Try
          Return NullReplace.NStr(Me(Me.tableC_ZaiGokeiKamokuYosan.GokeiCodeCharColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As String)
        Me(Me.tableC_ZaiGokeiKamokuYosan.GokeiCodeCharColumn.ColumnName) = Value
      End Set
    End Property

    Public Property NHyojiName() As Object
      Get
        Return Me(Me.tableC_ZaiGokeiKamokuYosan.HyojiNameColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiGokeiKamokuYosan.HyojiNameColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' The HyojiName setter stores the string as given. Assigning Nothing stores whatever the
    ''' DataRow indexer makes of a null reference, not necessarily DBNull, so use SetHyojiNameNull
    ''' to clear the cell explicitly.
    ''' </summary>
    Public Property HyojiName() As String
      Get
        Try
          Return NullReplace.NStr(Me(Me.tableC_ZaiGokeiKamokuYosan.HyojiNameColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As String)
        Me(Me.tableC_ZaiGokeiKamokuYosan.HyojiNameColumn.ColumnName) = Value
      End Set
    End Property

    Public Property NHyoKbn() As Object
      Get
        Return Me(Me.tableC_ZaiGokeiKamokuYosan.HyoKbnColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiGokeiKamokuYosan.HyoKbnColumn.ColumnName) = Value
      End Set
    End Property

    Public Property HyoKbn() As String
      Get
        Try
          Return NullReplace.NStr(Me(Me.tableC_ZaiGokeiKamokuYosan.HyoKbnColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As String)
        Me(Me.tableC_ZaiGokeiKamokuYosan.HyoKbnColumn.ColumnName) = Value
      End Set
    End Property

    Public Property NLevelKbn() As Object
      Get
        Return Me(Me.tableC_ZaiGokeiKamokuYosan.LevelKbnColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiGokeiKamokuYosan.LevelKbnColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' LevelKbn is an Int32 column read through NullReplace.NInt. A failed conversion surfaces as
    ''' StrongTypingException.
    ''' </summary>
    Public Property LevelKbn() As Integer
      Get
        Try
          Return NullReplace.NInt(Me(Me.tableC_ZaiGokeiKamokuYosan.LevelKbnColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Integer)
        Me(Me.tableC_ZaiGokeiKamokuYosan.LevelKbnColumn.ColumnName) = Value
      End Set
    End Property

    Public Property NSeifuKbn() As Object
      Get
        Return Me(Me.tableC_ZaiGokeiKamokuYosan.SeifuKbnColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiGokeiKamokuYosan.SeifuKbnColumn.ColumnName) = Value
      End Set
    End Property

    Public Property SeifuKbn() As String
      Get
        Try
          Return NullReplace.NStr(Me(Me.tableC_ZaiGokeiKamokuYosan.SeifuKbnColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As String)
        Me(Me.tableC_ZaiGokeiKamokuYosan.SeifuKbnColumn.ColumnName) = Value
      End Set
    End Property

    Public Property NShukeisakiNaibuID() As Object
      Get
        Return Me(Me.tableC_ZaiGokeiKamokuYosan.ShukeisakiNaibuIDColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiGokeiKamokuYosan.ShukeisakiNaibuIDColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' ShukeisakiNaibuID is a separate Int32 column. Nothing in this DataSet links it to
    ''' GokeiNaibuID through a relation or constraint.
    ''' </summary>
    Public Property ShukeisakiNaibuID() As Integer
      Get
        Try
          Return NullReplace.NInt(Me(Me.tableC_ZaiGokeiKamokuYosan.ShukeisakiNaibuIDColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Integer)
        Me(Me.tableC_ZaiGokeiKamokuYosan.ShukeisakiNaibuIDColumn.ColumnName) = Value
      End Set
    End Property

    Public Property NNenYosanGaku() As Object
      Get
        Return Me(Me.tableC_ZaiGokeiKamokuYosan.NenYosanGakuColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiGokeiKamokuYosan.NenYosanGakuColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal amounts convert through NullReplace.NDec. The YosanGaku1 to YosanGaku12 properties
    ''' below repeat this same pattern for their own columns.
    ''' </summary>
    Public Property NenYosanGaku() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuYosan.NenYosanGakuColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiGokeiKamokuYosan.NenYosanGakuColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' The YosanGaku1 to YosanGaku12 cells are independent Decimal columns. This table computes no
    ''' total or consistency check between them and NenYosanGaku.
    ''' </summary>
    Public Property NYosanGaku1() As Object
      Get
        Return Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku1Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku1Column.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' The getter applies the NDec conversion with StrongTypingException wrapping; the setter
    ''' stores the Decimal directly into its own column.
    ''' </summary>
    Public Property YosanGaku1() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku1Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku1Column.ColumnName) = Value
      End Set
    End Property

    Public Property NYosanGaku2() As Object
      Get
        Return Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku2Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku2Column.ColumnName) = Value
      End Set
    End Property

    Public Property YosanGaku2() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku2Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku2Column.ColumnName) = Value
      End Set
    End Property

    Public Property NYosanGaku3() As Object
      Get
        Return Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku3Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku3Column.ColumnName) = Value
      End Set
    End Property

    Public Property YosanGaku3() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku3Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku3Column.ColumnName) = Value
      End Set
    End Property

    Public Property NYosanGaku4() As Object
      Get
        Return Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku4Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku4Column.ColumnName) = Value
      End Set
    End Property

    Public Property YosanGaku4() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku4Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku4Column.ColumnName) = Value
      End Set
    End Property

    Public Property NYosanGaku5() As Object
      Get
        Return Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku5Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku5Column.ColumnName) = Value
      End Set
    End Property

    Public Property YosanGaku5() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku5Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku5Column.ColumnName) = Value
      End Set
    End Property

    Public Property NYosanGaku6() As Object
      Get
        Return Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku6Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku6Column.ColumnName) = Value
      End Set
    End Property

    Public Property YosanGaku6() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku6Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku6Column.ColumnName) = Value
      End Set
    End Property

    Public Property NYosanGaku7() As Object
      Get
        Return Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku7Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku7Column.ColumnName) = Value
      End Set
    End Property

    Public Property YosanGaku7() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku7Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku7Column.ColumnName) = Value
      End Set
    End Property

    Public Property NYosanGaku8() As Object
      Get
        Return Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku8Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku8Column.ColumnName) = Value
      End Set
    End Property

    Public Property YosanGaku8() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku8Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku8Column.ColumnName) = Value
      End Set
    End Property

    Public Property NYosanGaku9() As Object
      Get
        Return Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku9Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku9Column.ColumnName) = Value
      End Set
    End Property

    Public Property YosanGaku9() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku9Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku9Column.ColumnName) = Value
      End Set
    End Property

    Public Property NYosanGaku10() As Object
      Get
        Return Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku10Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku10Column.ColumnName) = Value
      End Set
    End Property

    Public Property YosanGaku10() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku10Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku10Column.ColumnName) = Value
      End Set
    End Property

    Public Property NYosanGaku11() As Object
      Get
        Return Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku11Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku11Column.ColumnName) = Value
      End Set
    End Property

    Public Property YosanGaku11() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku11Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku11Column.ColumnName) = Value
      End Set
    End Property

    Public Property NYosanGaku12() As Object
      Get
        Return Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku12Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku12Column.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' YosanGaku12 is the last column, at ItemArray position 20, and follows the same conversion
    ''' and wrapping as the other amounts.
    ''' </summary>
    Public Property YosanGaku12() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku12Column.ColumnName))
        Catch e As InvalidCastException
          Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku12Column.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' IsNull reports True only when the cell holds DBNull.Value. Check it before reading through
    ''' the typed property when null and zero must be told apart.
    ''' </summary>
    Public Function IsGokeiCodeNull() As Boolean
      Return Me.IsNull(Me.tableC_ZaiGokeiKamokuYosan.GokeiCodeColumn.ColumnName)
    End Function

    ''' <summary>
    ''' Writing DBNull is allowed for every column except GokeiNaibuID. The RowChanging and
    ''' RowChanged events fire for this write just as for any other assignment.
    ''' </summary>
    Public Sub SetGokeiCodeNull()
      Me(Me.tableC_ZaiGokeiKamokuYosan.GokeiCodeColumn.ColumnName) = System.Convert.DBNull
    End Sub

    Public Function IsGokeiCodeCharNull() As Boolean
      Return Me.IsNull(Me.tableC_ZaiGokeiKamokuYosan.GokeiCodeCharColumn.ColumnName)
    End Function

    Public Sub SetGokeiCodeCharNull()
      Me(Me.tableC_ZaiGokeiKamokuYosan.GokeiCodeCharColumn.ColumnName) = System.Convert.DBNull
    End Sub

    Public Function IsHyojiNameNull() As Boolean
      Return Me.IsNull(Me.tableC_ZaiGokeiKamokuYosan.HyojiNameColumn.ColumnName)
    End Function

    Public Sub SetHyojiNameNull()
      Me(Me.tableC_ZaiGokeiKamokuYosan.HyojiNameColumn.ColumnName) = System.Convert.DBNull
    End Sub

    Public Function IsHyoKbnNull() As Boolean
      Return Me.IsNull(Me.tableC_ZaiGokeiKamokuYosan.HyoKbnColumn.ColumnName)
    End Function

    Public Sub SetHyoKbnNull()
      Me(Me.tableC_ZaiGokeiKamokuYosan.HyoKbnColumn.ColumnName) = System.Convert.DBNull
    End Sub

    Public Function IsLevelKbnNull() As Boolean
      Return Me.IsNull(Me.tableC_ZaiGokeiKamokuYosan.LevelKbnColumn.ColumnName)
    End Function

    Public Sub SetLevelKbnNull()
      Me(Me.tableC_ZaiGokeiKamokuYosan.LevelKbnColumn.ColumnName) = System.Convert.DBNull
    End Sub

    Public Function IsSeifuKbnNull() As Boolean
      Return Me.IsNull(Me.tableC_ZaiGokeiKamokuYosan.SeifuKbnColumn.ColumnName)
    End Function

    Public Sub SetSeifuKbnNull()
      Me(Me.tableC_ZaiGokeiKamokuYosan.SeifuKbnColumn.ColumnName) = System.Convert.DBNull
    End Sub

    Public Function IsShukeisakiNaibuIDNull() As Boolean
      Return Me.IsNull(Me.tableC_ZaiGokeiKamokuYosan.ShukeisakiNaibuIDColumn.ColumnName)
    End Function

    Public Sub SetShukeisakiNaibuIDNull()
      Me(Me.tableC_ZaiGokeiKamokuYosan.ShukeisakiNaibuIDColumn.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' This checks the annual amount for DBNull without going through the NDec conversion.
    ''' </summary>
    Public Function IsNenYosanGakuNull() As Boolean
      Return Me.IsNull(Me.tableC_ZaiGokeiKamokuYosan.NenYosanGakuColumn.ColumnName)
    End Function

    Public Sub SetNenYosanGakuNull()
      Me(Me.tableC_ZaiGokeiKamokuYosan.NenYosanGakuColumn.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' The IsYosanGaku1Null to IsYosanGaku12Null and SetYosanGaku1Null to SetYosanGaku12Null
    ''' helpers that follow each test or clear only their own column.
    ''' </summary>
    Public Function IsYosanGaku1Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku1Column.ColumnName)
    End Function

    Public Sub SetYosanGaku1Null()
      Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku1Column.ColumnName) = System.Convert.DBNull
    End Sub

    Public Function IsYosanGaku2Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku2Column.ColumnName)
    End Function

    Public Sub SetYosanGaku2Null()
      Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku2Column.ColumnName) = System.Convert.DBNull
    End Sub

    Public Function IsYosanGaku3Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku3Column.ColumnName)
    End Function

    Public Sub SetYosanGaku3Null()
      Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku3Column.ColumnName) = System.Convert.DBNull
    End Sub

    Public Function IsYosanGaku4Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku4Column.ColumnName)
    End Function

    Public Sub SetYosanGaku4Null()
      Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku4Column.ColumnName) = System.Convert.DBNull
    End Sub

    Public Function IsYosanGaku5Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku5Column.ColumnName)
    End Function

    Public Sub SetYosanGaku5Null()
      Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku5Column.ColumnName) = System.Convert.DBNull
    End Sub

    Public Function IsYosanGaku6Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku6Column.ColumnName)
    End Function

    Public Sub SetYosanGaku6Null()
      Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku6Column.ColumnName) = System.Convert.DBNull
    End Sub

    Public Function IsYosanGaku7Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku7Column.ColumnName)
    End Function

    Public Sub SetYosanGaku7Null()
      Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku7Column.ColumnName) = System.Convert.DBNull
    End Sub

    Public Function IsYosanGaku8Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku8Column.ColumnName)
    End Function

    Public Sub SetYosanGaku8Null()
      Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku8Column.ColumnName) = System.Convert.DBNull
    End Sub

    Public Function IsYosanGaku9Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku9Column.ColumnName)
    End Function

    Public Sub SetYosanGaku9Null()
      Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku9Column.ColumnName) = System.Convert.DBNull
    End Sub

    Public Function IsYosanGaku10Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku10Column.ColumnName)
    End Function

    Public Sub SetYosanGaku10Null()
      Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku10Column.ColumnName) = System.Convert.DBNull
    End Sub

    Public Function IsYosanGaku11Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku11Column.ColumnName)
    End Function

    Public Sub SetYosanGaku11Null()
      Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku11Column.ColumnName) = System.Convert.DBNull
    End Sub

    Public Function IsYosanGaku12Null() As Boolean
      Return Me.IsNull(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku12Column.ColumnName)
    End Function

    ''' <summary>
    ''' Clearing YosanGaku12 leaves the other amount columns and NenYosanGaku unchanged.
    ''' </summary>
    Public Sub SetYosanGaku12Null()
      Me(Me.tableC_ZaiGokeiKamokuYosan.YosanGaku12Column.ColumnName) = System.Convert.DBNull
    End Sub
  End Class

  ''' <summary>
  ''' These typed event arguments carry the row cast to the typed class and the DataRowAction taken
  ''' from the base event.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class C_ZaiGokeiKamokuYosanRowChangeEvent
    Inherits EventArgs

    Private eventRow As C_ZaiGokeiKamokuYosanRow
    Private eventAction As DataRowAction

    ''' <summary>
    ''' The row and action are stored as given, with no null check. The table's overrides always
    ''' pass the row from the base event.
    ''' </summary>
    Public Sub New(ByVal row As C_ZaiGokeiKamokuYosanRow, ByVal action As DataRowAction)
      MyBase.New()
      Me.eventRow = row
      Me.eventAction = action
    End Sub

    Public ReadOnly Property Row() As C_ZaiGokeiKamokuYosanRow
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

#End Region
