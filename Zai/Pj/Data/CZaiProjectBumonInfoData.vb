' Defines a typed DataSet that holds one table of twenty columns keyed by the integer
' BumonNaibuID, along with its typed row class, an event-argument class and a delegate. The outer
' class either builds the table itself or rebuilds it from an incoming schema, and keeps it in a
' cached field. After each rebuild from a schema, after a clone, and whenever a table is removed,
' it calls InitVars. InitVars rebinds that field by name and has the table rebind its cached
' column fields. Callers reach rows through the indexer, FindByBumonNaibuID or enumeration, and
' each row reads and writes its cells through the column names the cached columns supply. Base
' row-change notifications are passed on as four typed events that wrap the row and its action.
Option Explicit On
Option Strict On
Imports System.ComponentModel
Imports System.Xml
Imports Jalnorex.Ixvorio.Framework.Library


''' <summary>
''' These designer attributes mark the dataset as a code-only toolbox component. DebuggerStepThrough
''' makes the debugger step over its members, and each nested class repeats that attribute for
''' itself.
''' </summary>
<Serializable(), _
 ToolboxItem(True), _
 DesignerCategory("code"), _
 DebuggerStepThrough()> _
Public Class CZaiProjectBumonInfoData

    Inherits DataSet

    '-- 型ID
    Public Const TypeDataSetId As String = "CZaiProjectBumonInfoData"

    '-- テーブル定義
    Private tableC_ZaiProjectBumonInfo As C_ZaiProjectBumonInfoDataTable

    '/**********************************************************************
    '*: <Class Id="CZaiProjectBumonInfoData0010">
    '*:   <Name>Pjを生成する.</Name>
    '*:   <Group>Constracts</Group>
    '*:   <Spec>
    '*:     デフォルトコンストラクタ
    '*:   </Spec>
    '*: </Class>
    '***********************************************************************/
    '--<exec>
    Public Sub New()

        ' The base constructor runs first so that the Tables and Relations collections exist
        ' before InitClass adds the table to them.
        MyBase.New()
        ' InitClass creates the table and its columns and fills the cached field directly, so this
        ' path needs no InitVars call.
        InitClass()
        ' The handler is attached only after InitClass, so adding the built-in table raises no
        ' schema-change callback. One delegate instance serves both collections, and SchemaChanged
        ' acts only on removals.
        Dim schemaChangedHandler As CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler

    End Sub

    ''' <summary>
    ''' This is the runtime deserialization path. It rebuilds the schema from the stored XmlSchema
    ''' entry when one is present, falls back to the default schema otherwise, and loads the stored
    ''' data only after that.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        ' A Nothing schema string selects the InitClass branch below, which gives the same layout
        ' the default constructor builds.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not strSchema Is Nothing) Then
            ' The schema text is parsed into a throwaway untyped DataSet first, so the typed table
            ' can be created from that definition instead of from InitClass.
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The lookup is by table name only. If the schema has no table of that name, no typed
            ' table is added and the cached field ends up Nothing after InitVars.
            If (Not ds.Tables("C_ZaiProjectBumonInfo") Is Nothing) Then
                ' Only this table is converted into the typed class. Its copy constructor takes
                ' table-level settings but no columns; the columns arrive through the Merge below.
                Tables.Add(New C_ZaiProjectBumonInfoDataTable(ds.Tables("C_ZaiProjectBumonInfo")))
            End If
            ' The dataset-level settings come from the parsed schema and replace the defaults
            ' InitClass would have set, so a sender with a different locale or constraint setting
            ' keeps it here.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add brings the parsed columns, constraints and any
            ' other tables into this instance, with preserveChanges False. The typed table added
            ' above matches by name, so it receives its columns here.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' At this point the columns exist only under their names, so InitVars must run after
            ' Merge to bind the cached table and column fields; run earlier, it would find no
            ' columns.
            InitVars()
        Else
            ' With no stored schema, the instance is laid out exactly as the default constructor
            ' lays it out.
            InitClass()
        End If
        ' The serialized row data is read only once tables and columns exist to receive it, which
        ' is why this call comes after both branches.
        GetSerializationData(info, context)
        ' As in the default constructor, the handler is attached last, so nothing done during
        ' setup calls back into SchemaChanged.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler

    End Sub
    '--</exec>

    '/**********************************************************************
    '*: <Method Id="CZaiProjectBumonInfoData0010">
    '*:   <Name>Pjの定義内容CZaiProjectBumonInfoDataTable</Name>
    '*:   <Group>C_ZaiProjectBumonInfoDataTable</Group>
    '*:   <Spec>
    '*:     テーブル定義アクセス用
    '*:   </Spec>
    '*: </Method>
    '***********************************************************************/
    '--<exec>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content), Browsable(False)> _
    Public ReadOnly Property C_ZaiProjectBumonInfo() As C_ZaiProjectBumonInfoDataTable
        Get
            ' This returns the cached field rather than looking up Tables. It becomes Nothing once
            ' the table has been removed and SchemaChanged has rebound the field.
            Return Me.tableC_ZaiProjectBumonInfo
        End Get
    End Property
    '--</exec>

    Public Overrides Function Clone() As DataSet

        ' The base clone produces a new instance of this class with the same schema and no rows.
        ' InitVars then binds the clone's cached table and column fields to the objects the clone
        ' actually holds.
        Dim cln As CZaiProjectBumonInfoData = CType(MyBase.Clone, CZaiProjectBumonInfoData)
        cln.InitVars()
        Return cln

    End Function

    ''' <summary>
    ''' Returning False keeps the designer from writing the Tables collection into generated code,
    ''' because the constructors build the tables themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The same rule applies to Relations; InitClass defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' This XML deserialization path mirrors the runtime constructor. It clears the instance, reads
    ''' the document into an untyped DataSet, then rebuilds the typed table from it and merges in
    ''' the rest.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)

        ' Reset removes the table the constructor built. Without it, the Tables.Add below would
        ' meet an existing table of the same name.
        Me.Reset()
        Dim ds As New DataSet
        ' ReadXml loads the document together with whatever schema it carries or implies. Only a
        ' table named C_ZaiProjectBumonInfo is turned into the typed class.
        ds.ReadXml(reader)
        If (Not ds.Tables("C_ZaiProjectBumonInfo") Is Nothing) Then
            Me.Tables.Add(New C_ZaiProjectBumonInfoDataTable(ds.Tables("C_ZaiProjectBumonInfo")))
        End If
        ' As in the runtime constructor, the name, prefix, namespace, locale, case rule and
        ' constraint setting are all taken from what was read.
        Me.DataSetName = ds.DataSetName

        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        ' Merge copies the columns and rows read into the temporary DataSet into this one. The
        ' typed table added above receives them because it shares the table name.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        ' InitVars binds the cached fields to the merged columns. If the document had no such
        ' table, the field becomes Nothing.
        Me.InitVars()

    End Sub

    ''' <summary>
    ''' Produces the XSD that describes this dataset for XML serialization, by writing the schema
    ''' into memory and parsing it back.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema

        Dim stream As New System.IO.MemoryStream()
        ' Passing Nothing as the encoding lets XmlTextWriter pick its default. The schema written
        ' is the live one, including any columns merged from an earlier read.
        WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' The stream is rewound because writing left the position at its end; reading from there
        ' would find no schema.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)

    End Function

    ''' <summary>
    ''' Rebinds the cached table field by name and then the table's column fields. If no table has
    ''' that name, the field becomes Nothing and the column rebind is skipped. A table of that name
    ''' but of a different class makes the cast throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableC_ZaiProjectBumonInfo = CType(Me.Tables("C_ZaiProjectBumonInfo"), C_ZaiProjectBumonInfoDataTable)
        If (Not Me.tableC_ZaiProjectBumonInfo Is Nothing) Then
            Me.tableC_ZaiProjectBumonInfo.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Builds the default schema: the dataset settings first, then the typed table with its columns
    ''' and key. Only the constructors call it, and they do so before the schema-change handler is
    ''' attached.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""

        ' A fixed culture, together with CaseSensitive False, makes the dataset's string
        ' comparisons, sorting and filtering behave the same on every machine and ignore letter
        ' case.
        Me.Locale = New Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        ' With EnforceConstraints True, the unique key on BumonNaibuID is checked each time a row
        ' is added or its key changes.
        Me.EnforceConstraints = True

        ' The field is set before Tables.Add, so the C_ZaiProjectBumonInfo property is usable as
        ' soon as InitClass returns.
        Me.tableC_ZaiProjectBumonInfo = New C_ZaiProjectBumonInfoDataTable
        Me.Tables.Add(Me.tableC_ZaiProjectBumonInfo)

    End Sub

    ''' <summary>
    ''' This method follows the designer's naming convention of ShouldSerialize plus the property
    ''' name. Returning False keeps the C_ZaiProjectBumonInfo property out of designer-generated
    ''' code.
    ''' </summary>
    Private Function ShouldSerializeC_ZaiProjectBumonInfo() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Runs on every change to Tables or Relations but acts only on Remove. It rebinds the cached
    ''' fields so they do not keep pointing at a table that has left this dataset. Adds are ignored,
    ''' so a table added later is not bound until InitVars runs again.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            InitVars()
        End If
    End Sub

    '/**********************************************************************
    '* <Class Id="CNayoseKamokuSelectData0030">
    '*   <Name>Pjの定義内容の定義(全SQL共通)機能　DataTable</Name>
    '*   <Group>C_ZaiProjectBumonInfoDataTable</Group>
    '*   <Spec>
    '*     SQLに応じた定義をする
    '*   </Spec>
    '*   <Note>
    '*     共通
    '*   </Note>
    '*  </Class>
    '***********************************************************************/
    '--<exec>
    <DebuggerStepThrough()> _
    Public Class C_ZaiProjectBumonInfoDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references used by the typed row accessors. InitClass creates them;
        ''' InitVars rebinds them by name when the table was built from an outside schema. A column
        ''' missing from that schema leaves its field Nothing.
        ''' </summary>
        Private columnBumonNaibuID As DataColumn
        Private columnBumonCode As DataColumn
        Private columnBumonName As DataColumn
        Private columnFurigana As DataColumn
        Private columnParentBumonNaibuID As DataColumn
        Private columnParentBumonCode As DataColumn
        Private columnParentBumonName As DataColumn
        Private columnKyotsuhiBumon As DataColumn
        Private columnProjectHaifuKijunCode As DataColumn
        Private columnProjectAddress As DataColumn
        Private columnHacchusha As DataColumn
        Private columnUkeoiGaku As DataColumn
        Private columnKaishiDate As DataColumn
        Private columnShuryoDate As DataColumn
        Private columnKanseiSetteiKbn As DataColumn
        Private columnKanseiDate As DataColumn
        Private columnKanseiDateKessanKbn As DataColumn
        Private columnKanseiTsukisu As DataColumn
        Private columnFurikaeKbn As DataColumn
        Private columnKanseiDeleteKbn As DataColumn

        ''' <summary>
        ''' The default constructor names the table so that the dataset's lookups by that name find
        ''' it, then builds the full set of twenty columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("C_ZaiProjectBumonInfo")
            InitClass()
        End Sub

        ''' <summary>
        ''' This copy constructor is used when rebuilding from a parsed schema. It copies
        ''' table-level settings only and adds no columns, leaving them to the dataset Merge that
        ''' follows. The source table must belong to a DataSet, since its settings are compared
        ''' against that DataSet's.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrode its DataSet's value. Otherwise they stay unset, so this table inherits them
            ' from the dataset it joins.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. For example, two separate CultureInfo objects
            ' for en-US count as equal, so nothing is copied.
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, minimum capacity and display expression are copied in every case.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <System.ComponentModel.Browsable(False)> _
         Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count still includes rows marked Deleted until changes are accepted. For
                ' example, add three rows and call Delete on one: Count stays 3. Using
                ' RemoveC_ZaiProjectBumonInfoRow instead drops it to 2.
                Return Me.Rows.Count
            End Get
        End Property

        '--------------------------------------------
        ' 部分参照のコピー（列オブジェクト公開）
        Friend ReadOnly Property BumonNaibuIDColumn() As DataColumn
            Get
                ' Each column accessor returns the cached field rather than doing a live lookup,
                ' so it is only as current as the last InitClass or InitVars. The row class
                ' reaches every cell through these fields' ColumnName.
                Return columnBumonNaibuID
            End Get
        End Property
        Friend ReadOnly Property BumonCodeColumn() As DataColumn
            Get
                Return columnBumonCode
            End Get
        End Property
        Friend ReadOnly Property BumonNameColumn() As DataColumn
            Get
                Return columnBumonName
            End Get
        End Property
        Friend ReadOnly Property FuriganaColumn() As DataColumn
            Get
                Return columnFurigana
            End Get
        End Property
        Friend ReadOnly Property ParentBumonNaibuIDColumn() As DataColumn
            Get
                Return columnParentBumonNaibuID
            End Get
        End Property
        Friend ReadOnly Property ParentBumonCodeColumn() As DataColumn
            Get
                Return columnParentBumonCode
            End Get
        End Property
        Friend ReadOnly Property ParentBumonNameColumn() As DataColumn
            Get
                Return columnParentBumonName
            End Get
        End Property
        Friend ReadOnly Property KyotsuhiBumonColumn() As DataColumn
            Get
                Return columnKyotsuhiBumon
            End Get
        End Property
        Friend ReadOnly Property ProjectHaifuKijunCodeColumn() As DataColumn
            Get
                Return columnProjectHaifuKijunCode
            End Get
        End Property
        Friend ReadOnly Property ProjectAddressColumn() As DataColumn
            Get
                Return columnProjectAddress
            End Get
        End Property
        Friend ReadOnly Property HacchushaColumn() As DataColumn
            Get
                Return columnHacchusha
            End Get
        End Property
        Friend ReadOnly Property UkeoiGakuColumn() As DataColumn
            Get
                Return columnUkeoiGaku
            End Get
        End Property
        Friend ReadOnly Property KaishiDateColumn() As DataColumn
            Get
                Return columnKaishiDate
            End Get
        End Property
        Friend ReadOnly Property ShuryoDateColumn() As DataColumn
            Get
                Return columnShuryoDate
            End Get
        End Property
        Friend ReadOnly Property KanseiSetteiKbnColumn() As DataColumn
            Get
                Return columnKanseiSetteiKbn
            End Get
        End Property
        Friend ReadOnly Property KanseiDateColumn() As DataColumn
            Get
                Return columnKanseiDate
            End Get
        End Property
        Friend ReadOnly Property KanseiDateKessanKbnColumn() As DataColumn
            Get
                Return columnKanseiDateKessanKbn
            End Get
        End Property
        Friend ReadOnly Property KanseiTsukisuColumn() As DataColumn
            Get
                Return columnKanseiTsukisu
            End Get
        End Property
        Friend ReadOnly Property FurikaeKbnColumn() As DataColumn
            Get
                Return columnFurikaeKbn
            End Get
        End Property
        Friend ReadOnly Property KanseiDeleteKbnColumn() As DataColumn
            Get
                Return columnKanseiDeleteKbn
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiProjectBumonInfoRow
            Get
                ' A typed positional indexer over Rows. An index outside 0 to Count minus 1 fails
                ' inside Rows. The cast holds because NewRowFromBuilder makes each row this table
                ' creates a typed row.
                Return CType(Me.Rows(index), C_ZaiProjectBumonInfoRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the base row events. Each is raised from the matching On override
        ''' below, after the base handlers have run.
        ''' </summary>
        Public Event C_ZaiProjectBumonInfoRowChanged As C_ZaiProjectBumonInfoRowChangeEventHandler
        Public Event C_ZaiProjectBumonInfoRowChanging As C_ZaiProjectBumonInfoRowChangeEventHandler
        Public Event C_ZaiProjectBumonInfoRowDeleted As C_ZaiProjectBumonInfoRowChangeEventHandler
        Public Event C_ZaiProjectBumonInfoRowDeleting As C_ZaiProjectBumonInfoRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by this table's NewRow. Rows.Add rejects a row that already belongs to a
        ''' table, or one whose BumonNaibuID duplicates an existing key.
        ''' </summary>
        Public Overloads Sub AddC_ZaiProjectBumonInfoRow(ByVal row As C_ZaiProjectBumonInfoRow)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row from twenty values in one call. The numeric, date and flag
        ''' parameters are value types, so this overload cannot leave those cells DBNull. To do
        ''' that, use NewC_ZaiProjectBumonInfoRow with the Set…Null methods.
        ''' </summary>
        Public Overloads Function AddC_ZaiProjectBumonInfoRow(ByVal BumonNaibuID As Integer, ByVal BumonCode As String, _
                ByVal BumonName As String, ByVal Furigana As String, ByVal ParentBumonNaibuID As Integer, ByVal ParentBumonCode As String, _
                ByVal ParentBumonName As String, ByVal KyotsuhiBumon As String, ByVal ProjectHaifuKijunCode As String, _
                ByVal ProjectAddress As String, ByVal Hacchusha As String, ByVal UkeoiGaku As Decimal, _
                ByVal KaishiDate As Date, ByVal ShuryoDate As Date, ByVal KanseiSetteiKbn As Boolean, _
                ByVal KanseiDate As Date, ByVal KanseiDateKessanKbn As Boolean, ByVal KanseiTsukisu As Integer, _
                ByVal FurikaeKbn As Boolean, ByVal KanseiDeleteKbn As Boolean) As C_ZaiProjectBumonInfoRow

            Dim rowC_ZaiProjectBumonInfoRow As C_ZaiProjectBumonInfoRow = CType(Me.NewRow, C_ZaiProjectBumonInfoRow)
            ' ItemArray is positional, so the array order must match the column order InitClass
            ' fixes: BumonNaibuID first through KanseiDeleteKbn twentieth. For example, UkeoiGaku
            ' is the twelfth element and lands in the twelfth column, a Decimal. A table built
            ' from an outside schema takes its column order from that schema instead.
            rowC_ZaiProjectBumonInfoRow.ItemArray = New Object() {BumonNaibuID, BumonCode, BumonName, Furigana, ParentBumonNaibuID, _
                    ParentBumonCode, ParentBumonName, KyotsuhiBumon, ProjectHaifuKijunCode, ProjectAddress, Hacchusha, UkeoiGaku, _
                    KaishiDate, ShuryoDate, KanseiSetteiKbn, KanseiDate, KanseiDateKessanKbn, KanseiTsukisu, FurikaeKbn, _
                    KanseiDeleteKbn}
            ' Rows.Add checks the key. For example, if a row with BumonNaibuID 5 already exists,
            ' adding another with 5 throws while constraints are enforced, and the new row is left
            ' detached.
            Rows.Add(rowC_ZaiProjectBumonInfoRow)
            Return rowC_ZaiProjectBumonInfoRow
        End Function

        Public Function FindByBumonNaibuID(ByVal BumonNaibuID As Integer) As C_ZaiProjectBumonInfoRow
            ' Find searches the primary key, which InitClass sets to BumonNaibuID through the key
            ' constraint. It returns Nothing when no row has the given ID.
            Return CType(Me.Rows.Find(New Object() {BumonNaibuID}), C_ZaiProjectBumonInfoRow)
        End Function

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' For Each over the table yields the rows as Object. Each is a typed row and can be
            ' cast back.
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable

            ' The base clone copies the schema into a table made by CreateInstance. InitVars then
            ' binds the clone's column fields to the columns the clone ends up holding.
            Dim cln As C_ZaiProjectBumonInfoDataTable = CType(MyBase.Clone, C_ZaiProjectBumonInfoDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this whenever it needs a new table of the same class, such as
            ' in Clone, so that copies stay typed.
            Return New C_ZaiProjectBumonInfoDataTable
        End Function

        Friend Sub InitVars()

            ' Each lookup is by name, and the Columns indexer returns Nothing for an unknown name.
            ' A renamed or absent column therefore leaves its field Nothing, and that column's row
            ' accessors then fail.
            columnBumonNaibuID = MyBase.Columns("BumonNaibuID")
            columnBumonCode = MyBase.Columns("BumonCode")
            columnBumonName = MyBase.Columns("BumonName")
            columnFurigana = MyBase.Columns("Furigana")
            columnParentBumonNaibuID = MyBase.Columns("ParentBumonNaibuID")
            columnParentBumonCode = MyBase.Columns("ParentBumonCode")
            columnParentBumonName = MyBase.Columns("ParentBumonName")
            columnKyotsuhiBumon = MyBase.Columns("KyotsuhiBumon")
            columnProjectHaifuKijunCode = MyBase.Columns("ProjectHaifuKijunCode")
            columnProjectAddress = MyBase.Columns("ProjectAddress")
            columnHacchusha = MyBase.Columns("Hacchusha")
            columnUkeoiGaku = MyBase.Columns("UkeoiGaku")
            columnKaishiDate = MyBase.Columns("KaishiDate")
            columnShuryoDate = MyBase.Columns("ShuryoDate")
            columnKanseiSetteiKbn = MyBase.Columns("KanseiSetteiKbn")
            columnKanseiDate = MyBase.Columns("KanseiDate")
            columnKanseiDateKessanKbn = MyBase.Columns("KanseiDateKessanKbn")
            columnKanseiTsukisu = MyBase.Columns("KanseiTsukisu")
            columnFurikaeKbn = MyBase.Columns("FurikaeKbn")
            columnKanseiDeleteKbn = MyBase.Columns("KanseiDeleteKbn")

        End Sub

        Private Sub InitClass()

            ' Each column is created with no expression and mapped as an XML element. The order of
            ' these Add calls sets the column positions that AddC_ZaiProjectBumonInfoRow relies
            ' on.
            columnBumonNaibuID = New DataColumn("BumonNaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnBumonNaibuID)
            columnBumonCode = New DataColumn("BumonCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnBumonCode)
            columnBumonName = New DataColumn("BumonName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnBumonName)
            columnFurigana = New DataColumn("Furigana", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnFurigana)
            columnParentBumonNaibuID = New DataColumn("ParentBumonNaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnParentBumonNaibuID)
            columnParentBumonCode = New DataColumn("ParentBumonCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnParentBumonCode)
            columnParentBumonName = New DataColumn("ParentBumonName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnParentBumonName)
            columnKyotsuhiBumon = New DataColumn("KyotsuhiBumon", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnKyotsuhiBumon)
            columnProjectHaifuKijunCode = New DataColumn("ProjectHaifuKijunCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnProjectHaifuKijunCode)
            columnProjectAddress = New DataColumn("ProjectAddress", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnProjectAddress)
            columnHacchusha = New DataColumn("Hacchusha", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnHacchusha)
            ' UkeoiGaku is the only Decimal column; the three date columns that follow are
            ' DateTime.
            columnUkeoiGaku = New DataColumn("UkeoiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnUkeoiGaku)
            columnKaishiDate = New DataColumn("KaishiDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnKaishiDate)
            columnShuryoDate = New DataColumn("ShuryoDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnShuryoDate)
            columnKanseiSetteiKbn = New DataColumn("KanseiSetteiKbn", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnKanseiSetteiKbn)
            columnKanseiDate = New DataColumn("KanseiDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnKanseiDate)
            columnKanseiDateKessanKbn = New DataColumn("KanseiDateKessanKbn", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnKanseiDateKessanKbn)
            columnKanseiTsukisu = New DataColumn("KanseiTsukisu", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnKanseiTsukisu)
            columnFurikaeKbn = New DataColumn("FurikaeKbn", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnFurikaeKbn)
            columnKanseiDeleteKbn = New DataColumn("KanseiDeleteKbn", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnKanseiDeleteKbn)

            ' The True argument makes this unique constraint the primary key, which
            ' FindByBumonNaibuID needs. The next two lines put the same no-null and unique rules
            ' directly on the column.
            Constraints.Add(New UniqueConstraint("CZaiProjectBumonInfoDataKey1", New DataColumn() {columnBumonNaibuID}, True))
            columnBumonNaibuID.AllowDBNull = False
            columnBumonNaibuID.Unique = True
        End Sub

        Public Function NewC_ZaiProjectBumonInfoRow() As C_ZaiProjectBumonInfoRow

            ' Creates a detached typed row whose cells start as DBNull, since no column defines a
            ' default. BumonNaibuID must be set before the row is added, because that column
            ' rejects DBNull.
            Return CType(Me.NewRow, C_ZaiProjectBumonInfoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base row factory calls this, so each row it creates for this table is a
            ' C_ZaiProjectBumonInfoRow. The casts throughout this file rely on that.
            Return New C_ZaiProjectBumonInfoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Reports the typed row class to the base table, which uses it when it creates arrays
            ' of rows.
            Return GetType(C_ZaiProjectBumonInfoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The base handlers run first. The typed event is raised only when something has
            ' subscribed, which is checked through the event's hidden backing field, with the row
            ' cast to the typed class and the action passed through.
            If (Not Me.C_ZaiProjectBumonInfoRowChangedEvent Is Nothing) Then
                RaiseEvent C_ZaiProjectBumonInfoRowChanged(Me, New C_ZaiProjectBumonInfoRowChangeEvent(CType(e.Row, C_ZaiProjectBumonInfoRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Same pattern, but raised before the change is applied. An exception thrown by a
            ' subscriber propagates out of the change and stops it.
            If (Not Me.C_ZaiProjectBumonInfoRowChangingEvent Is Nothing) Then
                RaiseEvent C_ZaiProjectBumonInfoRowChanging(Me, New C_ZaiProjectBumonInfoRowChangeEvent(CType(e.Row, C_ZaiProjectBumonInfoRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Raised after the row has been marked deleted. Its current values can no longer be
            ' read here, only its original version.
            If (Not Me.C_ZaiProjectBumonInfoRowDeletedEvent Is Nothing) Then
                RaiseEvent C_ZaiProjectBumonInfoRowDeleted(Me, New C_ZaiProjectBumonInfoRowChangeEvent(CType(e.Row, C_ZaiProjectBumonInfoRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Raised before deletion, while the row's current values are still readable.
            If (Not Me.C_ZaiProjectBumonInfoRowDeletingEvent Is Nothing) Then
                RaiseEvent C_ZaiProjectBumonInfoRowDeleting(Me, New C_ZaiProjectBumonInfoRowChangeEvent(CType(e.Row, C_ZaiProjectBumonInfoRow), e.Action))
            End If
        End Sub

        Public Sub RemoveC_ZaiProjectBumonInfoRow(ByVal row As C_ZaiProjectBumonInfoRow)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted, so no pending deletion is left behind. The Deleting and Deleted events
            ' still fire.
            Me.Rows.Remove(row)
        End Sub
    End Class

    <DebuggerStepThrough()> _
    Public Class C_ZaiProjectBumonInfoRow
        Inherits DataRow

        ''' <summary>
        ''' The owning table, cached when the row is created; every accessor reaches its column
        ''' through it.
        ''' </summary>
        Private tableC_ZaiProjectBumonInfo As C_ZaiProjectBumonInfoDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' NewRowFromBuilder in the typed table is what calls this constructor, so Table is
            ' that typed table and the cast succeeds.
            Me.tableC_ZaiProjectBumonInfo = CType(Me.Table, C_ZaiProjectBumonInfoDataTable)
        End Sub

        Public Property NBumonNaibuID() As Object
            Get
                ' Each column has a pair of accessors. The N-prefixed one reads and writes the raw
                ' cell as Object, so DBNull passes through unchanged; the other converts to the
                ' column's type. Both look the column up by name through the cached column.
                Return Me(Me.tableC_ZaiProjectBumonInfo.BumonNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectBumonInfo.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        Public Property BumonNaibuID() As Integer
            Get
                ' Unlike the other typed getters, this one has no Try, so whatever
                ' NullReplace.NInt throws reaches the caller unchanged.
                Return NullReplace.NInt(Me(Me.tableC_ZaiProjectBumonInfo.BumonNaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiProjectBumonInfo.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        Public Property NBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiProjectBumonInfo.BumonCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectBumonInfo.BumonCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property BumonCode() As String
            Get
                Try
                    ' String getters hand the raw cell to NullReplace.NStr. Only an
                    ' InvalidCastException is turned into StrongTypingException with the DBNull
                    ' message; any other exception passes through as is.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiProjectBumonInfo.BumonCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' To put DBNull into the cell, use SetBumonCodeNull or the NBumonCode setter,
                ' which accepts any Object.
                Me(Me.tableC_ZaiProjectBumonInfo.BumonCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NBumonName() As Object
            Get
                Return Me(Me.tableC_ZaiProjectBumonInfo.BumonNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectBumonInfo.BumonNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property BumonName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiProjectBumonInfo.BumonNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiProjectBumonInfo.BumonNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFurigana() As Object
            Get
                Return Me(Me.tableC_ZaiProjectBumonInfo.FuriganaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectBumonInfo.FuriganaColumn.ColumnName) = value
            End Set
        End Property

        Public Property Furigana() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiProjectBumonInfo.FuriganaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiProjectBumonInfo.FuriganaColumn.ColumnName) = value
            End Set
        End Property

        Public Property NParentBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiProjectBumonInfo.ParentBumonNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectBumonInfo.ParentBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property ParentBumonNaibuID() As Integer
            Get
                Try
                    ' Same conversion pattern through NullReplace.NInt, for an Int32 column that,
                    ' unlike BumonNaibuID, accepts DBNull.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiProjectBumonInfo.ParentBumonNaibuIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiProjectBumonInfo.ParentBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NParentBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiProjectBumonInfo.ParentBumonCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectBumonInfo.ParentBumonCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property ParentBumonCode() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiProjectBumonInfo.ParentBumonCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiProjectBumonInfo.ParentBumonCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NParentBumonName() As Object
            Get
                Return Me(Me.tableC_ZaiProjectBumonInfo.ParentBumonNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectBumonInfo.ParentBumonNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property ParentBumonName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiProjectBumonInfo.ParentBumonNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiProjectBumonInfo.ParentBumonNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKyotsuhiBumon() As Object
            Get
                Return Me(Me.tableC_ZaiProjectBumonInfo.KyotsuhiBumonColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectBumonInfo.KyotsuhiBumonColumn.ColumnName) = value
            End Set
        End Property

        Public Property KyotsuhiBumon() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiProjectBumonInfo.KyotsuhiBumonColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiProjectBumonInfo.KyotsuhiBumonColumn.ColumnName) = value
            End Set
        End Property

        Public Property NProjectHaifuKijunCode() As Object
            Get
                Return Me(Me.tableC_ZaiProjectBumonInfo.ProjectHaifuKijunCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectBumonInfo.ProjectHaifuKijunCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property ProjectHaifuKijunCode() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiProjectBumonInfo.ProjectHaifuKijunCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiProjectBumonInfo.ProjectHaifuKijunCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NProjectAddress() As Object
            Get
                Return Me(Me.tableC_ZaiProjectBumonInfo.ProjectAddressColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectBumonInfo.ProjectAddressColumn.ColumnName) = value
            End Set
        End Property

        Public Property ProjectAddress() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiProjectBumonInfo.ProjectAddressColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiProjectBumonInfo.ProjectAddressColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHacchusha() As Object
            Get
                Return Me(Me.tableC_ZaiProjectBumonInfo.HacchushaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectBumonInfo.HacchushaColumn.ColumnName) = value
            End Set
        End Property

        Public Property Hacchusha() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiProjectBumonInfo.HacchushaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiProjectBumonInfo.HacchushaColumn.ColumnName) = value
            End Set
        End Property

        Public Property NUkeoiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectBumonInfo.UkeoiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectBumonInfo.UkeoiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property UkeoiGaku() As Decimal
            Get
                Try
                    ' UkeoiGaku converts through NullReplace.NDec, under the same catch as the
                    ' string getters.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectBumonInfo.UkeoiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectBumonInfo.UkeoiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKaishiDate() As Object
            Get
                Return Me(Me.tableC_ZaiProjectBumonInfo.KaishiDateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectBumonInfo.KaishiDateColumn.ColumnName) = value
            End Set
        End Property

        Public Property KaishiDate() As Date
            Get
                Try
                    ' Date getters skip NullReplace and cast directly. A DBNull cell makes CType
                    ' throw InvalidCastException, which surfaces as StrongTypingException, so call
                    ' IsKaishiDateNull first when the date may be empty.
                    Return CType(Me(Me.tableC_ZaiProjectBumonInfo.KaishiDateColumn.ColumnName), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableC_ZaiProjectBumonInfo.KaishiDateColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShuryoDate() As Object
            Get
                Return Me(Me.tableC_ZaiProjectBumonInfo.ShuryoDateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectBumonInfo.ShuryoDateColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShuryoDate() As Date
            Get
                Try
                    ' Same direct cast as KaishiDate, so an empty ShuryoDate throws rather than
                    ' returning a default date.
                    Return CType(Me(Me.tableC_ZaiProjectBumonInfo.ShuryoDateColumn.ColumnName), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableC_ZaiProjectBumonInfo.ShuryoDateColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKanseiSetteiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiProjectBumonInfo.KanseiSetteiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectBumonInfo.KanseiSetteiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KanseiSetteiKbn() As Boolean
            Get
                Try
                    ' The flag columns are Boolean and convert through NullReplace.NBool under the
                    ' same catch.
                    Return NullReplace.NBool(Me(Me.tableC_ZaiProjectBumonInfo.KanseiSetteiKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableC_ZaiProjectBumonInfo.KanseiSetteiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKanseiDate() As Object
            Get
                Return Me(Me.tableC_ZaiProjectBumonInfo.KanseiDateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectBumonInfo.KanseiDateColumn.ColumnName) = value
            End Set
        End Property

        Public Property KanseiDate() As Date
            Get
                Try
                    ' KanseiDate follows the date pattern: a DBNull cell raises
                    ' StrongTypingException.
                    Return CType(Me(Me.tableC_ZaiProjectBumonInfo.KanseiDateColumn.ColumnName), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableC_ZaiProjectBumonInfo.KanseiDateColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKanseiDateKessanKbn() As Object
            Get
                Return Me(Me.tableC_ZaiProjectBumonInfo.KanseiDateKessanKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectBumonInfo.KanseiDateKessanKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KanseiDateKessanKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableC_ZaiProjectBumonInfo.KanseiDateKessanKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableC_ZaiProjectBumonInfo.KanseiDateKessanKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKanseiTsukisu() As Object
            Get
                Return Me(Me.tableC_ZaiProjectBumonInfo.KanseiTsukisuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectBumonInfo.KanseiTsukisuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KanseiTsukisu() As Integer
            Get
                Try
                    ' KanseiTsukisu is Int32 and uses NullReplace.NInt with the catch, unlike the
                    ' key getter.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiProjectBumonInfo.KanseiTsukisuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiProjectBumonInfo.KanseiTsukisuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFurikaeKbn() As Object
            Get
                Return Me(Me.tableC_ZaiProjectBumonInfo.FurikaeKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectBumonInfo.FurikaeKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property FurikaeKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableC_ZaiProjectBumonInfo.FurikaeKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableC_ZaiProjectBumonInfo.FurikaeKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKanseiDeleteKbn() As Object
            Get
                Return Me(Me.tableC_ZaiProjectBumonInfo.KanseiDeleteKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectBumonInfo.KanseiDeleteKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KanseiDeleteKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableC_ZaiProjectBumonInfo.KanseiDeleteKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableC_ZaiProjectBumonInfo.KanseiDeleteKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsBumonCodeNull() As Boolean
            ' A check-and-clear pair exists for each column except BumonNaibuID, which the key
            ' keeps from holding DBNull. Each pair works by column name through the cached column.
            Return Me.IsNull(Me.tableC_ZaiProjectBumonInfo.BumonCodeColumn.ColumnName)
        End Function

        Public Sub SetBumonCodeNull()
            ' Writes DBNull into the cell. Like any other assignment, this raises the changing and
            ' changed row events.
            Me(Me.tableC_ZaiProjectBumonInfo.BumonCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsBumonNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectBumonInfo.BumonNameColumn.ColumnName)
        End Function

        Public Sub SetBumonNameNull()
            Me(Me.tableC_ZaiProjectBumonInfo.BumonNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectBumonInfo.FuriganaColumn.ColumnName)
        End Function

        Public Sub SetFuriganaNull()
            Me(Me.tableC_ZaiProjectBumonInfo.FuriganaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsParentBumonNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectBumonInfo.ParentBumonNaibuIDColumn.ColumnName)
        End Function

        Public Sub SetParentBumonNaibuIDNull()
            Me(Me.tableC_ZaiProjectBumonInfo.ParentBumonNaibuIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsParentBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectBumonInfo.ParentBumonCodeColumn.ColumnName)
        End Function

        Public Sub SetParentBumonCodeNull()
            Me(Me.tableC_ZaiProjectBumonInfo.ParentBumonCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsParentBumonNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectBumonInfo.ParentBumonNameColumn.ColumnName)
        End Function

        Public Sub SetParentBumonNameNull()
            Me(Me.tableC_ZaiProjectBumonInfo.ParentBumonNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKyotsuhiBumonNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectBumonInfo.KyotsuhiBumonColumn.ColumnName)
        End Function

        Public Sub SetKyotsuhiBumonNull()
            Me(Me.tableC_ZaiProjectBumonInfo.KyotsuhiBumonColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsProjectHaifuKijunCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectBumonInfo.ProjectHaifuKijunCodeColumn.ColumnName)
        End Function

        Public Sub SetProjectHaifuKijunCodeNull()
            Me(Me.tableC_ZaiProjectBumonInfo.ProjectHaifuKijunCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsProjectAddressNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectBumonInfo.ProjectAddressColumn.ColumnName)
        End Function

        Public Sub SetProjectAddressNull()
            Me(Me.tableC_ZaiProjectBumonInfo.ProjectAddressColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHacchushaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectBumonInfo.HacchushaColumn.ColumnName)
        End Function

        Public Sub SetHacchushaNull()
            Me(Me.tableC_ZaiProjectBumonInfo.HacchushaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsUkeoiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectBumonInfo.UkeoiGakuColumn.ColumnName)
        End Function

        Public Sub SetUkeoiGakuNull()
            Me(Me.tableC_ZaiProjectBumonInfo.UkeoiGakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKaishiDateNull() As Boolean
            ' Call this before reading KaishiDate's typed getter, which throws on DBNull instead
            ' of substituting a value.
            Return Me.IsNull(Me.tableC_ZaiProjectBumonInfo.KaishiDateColumn.ColumnName)
        End Function

        Public Sub SetKaishiDateNull()
            Me(Me.tableC_ZaiProjectBumonInfo.KaishiDateColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShuryoDateNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectBumonInfo.ShuryoDateColumn.ColumnName)
        End Function

        Public Sub SetShuryoDateNull()
            Me(Me.tableC_ZaiProjectBumonInfo.ShuryoDateColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKanseiSetteiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectBumonInfo.KanseiSetteiKbnColumn.ColumnName)
        End Function

        Public Sub SetKanseiSetteiKbnNull()
            Me(Me.tableC_ZaiProjectBumonInfo.KanseiSetteiKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKanseiDateNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectBumonInfo.KanseiDateColumn.ColumnName)
        End Function

        Public Sub SetKanseiDateNull()
            Me(Me.tableC_ZaiProjectBumonInfo.KanseiDateColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKanseiDateKessanKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectBumonInfo.KanseiDateKessanKbnColumn.ColumnName)
        End Function

        Public Sub SetKanseiDateKessanKbnNull()
            Me(Me.tableC_ZaiProjectBumonInfo.KanseiDateKessanKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKanseiTsukisuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectBumonInfo.KanseiTsukisuColumn.ColumnName)
        End Function

        Public Sub SetKanseiTsukisuNull()
            Me(Me.tableC_ZaiProjectBumonInfo.KanseiTsukisuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsFurikaeKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectBumonInfo.FurikaeKbnColumn.ColumnName)
        End Function

        Public Sub SetFurikaeKbnNull()
            Me(Me.tableC_ZaiProjectBumonInfo.FurikaeKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKanseiDeleteKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectBumonInfo.KanseiDeleteKbnColumn.ColumnName)
        End Function

        Public Sub SetKanseiDeleteKbnNull()
            ' Clearing a flag to DBNull is not the same as setting it False: IsKanseiDeleteKbnNull
            ' then returns True.
            Me(Me.tableC_ZaiProjectBumonInfo.KanseiDeleteKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub
    End Class

    <DebuggerStepThrough()> _
    Public Class C_ZaiProjectBumonInfoRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Both fields are set once, in the constructor, and exposed only through read-only
        ''' properties.
        ''' </summary>
        Private eventRow As C_ZaiProjectBumonInfoRow
        Private eventAction As DataRowAction

        ''' <summary>
        ''' The table's On overrides create one of these for each typed event. The row is the same
        ''' object the base event carried, cast to the typed class.
        ''' </summary>
        Public Sub New(ByVal row As C_ZaiProjectBumonInfoRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As C_ZaiProjectBumonInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Tells subscribers what happened to the row, such as Add, Change or Delete, exactly as
        ''' the base DataTable event reported it.
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    ''' <summary>
    ''' The signature shared by all four typed row events; the sender is the typed table that raised
    ''' the event.
    ''' </summary>
    Public Delegate Sub C_ZaiProjectBumonInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiProjectBumonInfoRowChangeEvent)

End Class
'--</exec>
