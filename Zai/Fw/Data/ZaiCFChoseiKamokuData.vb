' Defines a strongly typed ADO.NET DataSet that holds one table, M_ZaiCFChoseiKamoku, with
' fourteen typed columns and a four-column primary key. The outer DataSet caches a reference to
' its table, the table caches references to its columns, and the row class reads and writes values
' through those cached columns by column name. Every route that can rebuild the schema calls
' InitVars afterwards to re-point those cached fields: cloning, binary deserialization, XML
' reading and table removal. The table forwards the standard DataTable row events as typed events
' whose arguments carry the typed row and its DataRowAction.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

''' <summary>
''' A single-table DataSet that can be serialized and shown in the designer; its schema comes either
''' from InitClass or from a stored XML schema.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.ComponentModel.ToolboxItem(True), _
 DebuggerStepThrough()> _
Public Class ZaiCFChoseiKamokuData
    Inherits DataSet

    ''' <summary>
    ''' Used by InitClass as the DataSetName for a freshly built instance, so XML written from a new
    ''' instance uses it as the root element name.
    ''' </summary>
    Public Const TypeDataSetId As String = "ZaiCFChoseiKamokuData"

    ''' <summary>
    ''' Cached typed table. It is set by InitClass or InitVars and becomes Nothing if InitVars runs
    ''' after the table has been removed from Tables.
    ''' </summary>
    Private tableM_ZaiCFChoseiKamoku As M_ZaiCFChoseiKamokuDataTable

    ''' <summary>
    ''' The parameterless constructor builds the schema in code through InitClass, then subscribes
    ''' to schema changes.
    ''' </summary>
    Public Sub New()
        InitClass()
        ' One handler serves both collections. SchemaChanged only reacts to removals, so that the
        ' cached table field is refreshed rather than left pointing at a detached table.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler _
            = New System.ComponentModel.CollectionChangeEventHandler(AddressOf SchemaChanged)
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Binary deserialization constructor. It rebuilds the schema from the serialized XML schema
    ''' when one is present and only falls back to InitClass otherwise. Table data is read
    ''' afterwards by GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' SerializationInfo.GetValue throws if the "XmlSchema" entry is absent, so the IsNothing
        ' test below only covers an entry that is stored as Nothing.
        Dim XmlSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        ' With no stored schema, the code-built schema from InitClass is used, which also sets the
        ' cached table field directly.
        If IsNothing(XmlSchema) Then
            InitClass()
        Else

            ' The schema is first parsed into a plain DataSet, so that its table can be turned
            ' into the typed table class before the columns are merged in.
            Dim dataSetTmp As DataSet = New DataSet()
            dataSetTmp.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(XmlSchema)))

            ' A schema without a table of this name leaves Tables empty. The later InitVars then
            ' leaves the cached table field as Nothing.
            If IsNothing(dataSetTmp.Tables("M_ZaiCFChoseiKamoku")) = False Then
                ' The copying constructor takes only table-level properties such as name, locale
                ' and prefix, not columns. The columns and constraints arrive through the Merge
                ' below, which matches the tables by name.
                Tables.Add(New M_ZaiCFChoseiKamokuDataTable(dataSetTmp.Tables("M_ZaiCFChoseiKamoku")))
            End If

            ' DataSet-level settings are taken from the stored schema rather than from InitClass
            ' defaults, so a deserialized instance keeps the sender's locale, case sensitivity and
            ' constraint setting.
            Me.DataSetName = dataSetTmp.DataSetName
            Me.Prefix = dataSetTmp.Prefix
            Me.Namespace = dataSetTmp.Namespace
            Me.Locale = dataSetTmp.Locale
            Me.CaseSensitive = dataSetTmp.CaseSensitive
            Me.EnforceConstraints = dataSetTmp.EnforceConstraints
            ' MissingSchemaAction.Add copies the stored columns and constraints into the empty
            ' typed table. Passing False for preserveChanges lets incoming values overwrite
            ' existing ones, but at this point no rows exist yet.
            Me.Merge(dataSetTmp, False, System.Data.MissingSchemaAction.Add)

            ' The table and column fields stay unset until this call, because in this branch
            ' InitClass never ran.
            InitVars()

        End If

        ' Reads the serialized row data into the schema built above, so the schema must be
        ' complete before this call.
        GetSerializationData(info, context)

        ' Subscribed last, so the table additions made during deserialization do not trigger
        ' SchemaChanged.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler _
            = New System.ComponentModel.CollectionChangeEventHandler(AddressOf SchemaChanged)
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Typed access to the single table. It is hidden from the property browser, while its contents
    ''' are still marked for designer serialization.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content), System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property M_ZaiCFChoseiKamoku() As M_ZaiCFChoseiKamokuDataTable
        Get
            Return Me.tableM_ZaiCFChoseiKamoku
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this class. InitVars then points the
    ''' clone's cached fields at the clone's own table and columns rather than leaving them as set
    ''' by construction.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ZaiCFChoseiKamokuData = CType(MyBase.Clone, ZaiCFChoseiKamokuData)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False keeps the designer from persisting the Tables collection; the schema is
    ''' rebuilt by InitClass instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations collection, which this class never
    ''' populates.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Called when the DataSet is read as IXmlSerializable content. It discards the current schema
    ''' and data and rebuilds both from the XML, following the same steps as the deserialization
    ''' constructor.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)

        ' Reset removes the existing table, so the cached table field is stale until InitVars runs
        ' at the end of this method.
        Me.Reset()

        ' Reading into a plain DataSet takes the schema either inline from the XML or by
        ' inference, and then the table is converted to the typed class below.
        Dim ds As DataSet = New DataSet()
        ds.ReadXml(reader)

        ' If the XML has no table with this name, no typed table is added. Any other tables in the
        ' XML are still brought in as plain tables by the Merge below.
        If IsNothing(ds.Tables("M_ZaiCFChoseiKamoku")) = False Then
            Tables.Add(New M_ZaiCFChoseiKamokuDataTable(ds.Tables("M_ZaiCFChoseiKamoku")))
        End If

        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        ' Merge brings in both the columns and the rows. Because the typed table was added first
        ' with a matching name, the rows land in it and become typed rows through
        ' NewRowFromBuilder.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

        ' Re-caches the table and column references. A column that is missing from the XML leaves
        ' its cached field as Nothing, and the row properties that use it then fail.
        InitVars()

    End Sub

    ''' <summary>
    ''' Supplies the XML schema for IXmlSerializable by writing this DataSet's schema to memory and
    ''' parsing it back into an XmlSchema object.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema

        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' The stream must be rewound after writing; otherwise XmlSchema.Read would start at the
        ' end and find no content.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)

    End Function

    ''' <summary>
    ''' Re-points the cached table field and, through the table's own InitVars, its column fields,
    ''' using lookups by name. It must run after any operation that replaces the table or its
    ''' columns.
    ''' </summary>
    Friend Sub InitVars()

        ' Tables(name) returns Nothing when the table is absent, and the cast keeps Nothing. A
        ' table of that name that is not of the typed class would make the cast throw
        ' InvalidCastException.
        Me.tableM_ZaiCFChoseiKamoku = CType(Me.Tables("M_ZaiCFChoseiKamoku"), M_ZaiCFChoseiKamokuDataTable)
        ' The guard is needed because the table can be absent after removal or after loading a
        ' schema without it.
        If IsNothing(Me.tableM_ZaiCFChoseiKamoku) = False Then Me.tableM_ZaiCFChoseiKamoku.InitVars()

    End Sub

    ''' <summary>
    ''' Builds the schema in code: DataSet settings plus one typed table, whose own InitClass
    ''' creates the columns and the key.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' A fixed culture makes culture-sensitive operations such as sorting and string comparison
        ' on this DataSet independent of the machine's culture.
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True

        ' The field is set directly here, so InitVars is not needed on this path.
        Me.tableM_ZaiCFChoseiKamoku = New M_ZaiCFChoseiKamokuDataTable()
        Tables.Add(Me.tableM_ZaiCFChoseiKamoku)

    End Sub

    ''' <summary>
    ''' Designer hook that keeps the table property from being serialized as code.
    ''' </summary>
    Private Function ShouldSerializeM_ZaiCFChoseiKamoku() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Handles removals from both Tables and Relations by re-running InitVars. Additions are
    ''' ignored because the constructors and ReadXmlSerializable call InitVars themselves.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If e.Action = System.ComponentModel.CollectionChangeAction.Remove Then
            InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Typed table with fourteen columns, a primary key over JimushoID, NaibuID, ChoseiInputKbn and
    ''' ChoseiKamokuNaibuID, typed add, find and remove helpers, and typed row events.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_ZaiCFChoseiKamokuDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references used by the row properties. InitClass sets them when it creates
        ''' the columns, and InitVars resets them by name when the columns come from elsewhere.
        ''' </summary>
        Private columnJimushoID As DataColumn
        Private columnNaibuID As DataColumn
        Private columnChoseiInputKbn As DataColumn
        Private columnChoseiKamokuNaibuID As DataColumn
        Private columnDisplayOrder As DataColumn
        Private columnChoseiKamokuCode As DataColumn
        Private columnChoseiKamokuName As DataColumn
        Private columnChoseiKamokuKbn As DataColumn
        Private columnDeleteKahiKbn As DataColumn
        Private columnBiko As DataColumn
        Private columnKingaku As DataColumn
        Private columnRowVersion As DataColumn
        Private columnLastUpdateUserID As DataColumn
        Private columnLastUpdateTime As DataColumn

        ''' <summary>
        ''' Builds the full schema in code. CreateInstance also uses this constructor, so every
        ''' instance made by the base class starts with these columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("M_ZaiCFChoseiKamoku")
            InitClass()
        End Sub

        ''' <summary>
        ''' Makes an empty typed table that takes over a source table's settings but not its
        ''' columns. The source table must belong to a DataSet, because table.DataSet is read
        ''' without a check.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the source
            ' DataSet's values. Matching values are left to be inherited once this table joins the
            ' destination DataSet.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their name strings, so two CultureInfo objects for the same
            ' culture count as equal.
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied in every case, whatever
            ' their values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Shortcut for Rows.Count, including rows whose state is Deleted.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Each column property returns a cached field, so it yields Nothing when InitVars found no
        ''' column of that name.
        ''' </summary>
        Friend ReadOnly Property JimushoIDColumn() As DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property

        Friend ReadOnly Property NaibuIDColumn() As DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property

        Friend ReadOnly Property ChoseiInputKbnColumn() As DataColumn
            Get
                Return Me.columnChoseiInputKbn
            End Get
        End Property

        Friend ReadOnly Property ChoseiKamokuNaibuIDColumn() As DataColumn
            Get
                Return Me.columnChoseiKamokuNaibuID
            End Get
        End Property

        Friend ReadOnly Property DisplayOrderColumn() As DataColumn
            Get
                Return Me.columnDisplayOrder
            End Get
        End Property

        Friend ReadOnly Property ChoseiKamokuCodeColumn() As DataColumn
            Get
                Return Me.columnChoseiKamokuCode
            End Get
        End Property

        Friend ReadOnly Property ChoseiKamokuNameColumn() As DataColumn
            Get
                Return Me.columnChoseiKamokuName
            End Get
        End Property

        Friend ReadOnly Property ChoseiKamokuKbnColumn() As DataColumn
            Get
                Return Me.columnChoseiKamokuKbn
            End Get
        End Property

        Friend ReadOnly Property DeleteKahiKbnColumn() As DataColumn
            Get
                Return Me.columnDeleteKahiKbn
            End Get
        End Property

        Friend ReadOnly Property BikoColumn() As DataColumn
            Get
                Return Me.columnBiko
            End Get
        End Property

        Friend ReadOnly Property KingakuColumn() As DataColumn
            Get
                Return Me.columnKingaku
            End Get
        End Property

        Friend ReadOnly Property RowVersionColumn() As DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        Friend ReadOnly Property LastUpdateUserIDColumn() As DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        Friend ReadOnly Property LastUpdateTimeColumn() As DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position. An index outside 0 to Count - 1 fails inside
        ''' DataRowCollection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As M_ZaiCFChoseiKamokuRow
            Get
                Return CType(Me.Rows(index), M_ZaiCFChoseiKamokuRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events mirror RowChanged, RowChanging, RowDeleted and RowDeleting and are
        ''' raised by the overrides further down.
        ''' </summary>
        Public Event M_ZaiCFChoseiKamokuRowChanged As M_ZaiCFChoseiKamokuRowChangeEventHandler

        Public Event M_ZaiCFChoseiKamokuRowChanging As M_ZaiCFChoseiKamokuRowChangeEventHandler

        Public Event M_ZaiCFChoseiKamokuRowDeleted As M_ZaiCFChoseiKamokuRowChangeEventHandler

        Public Event M_ZaiCFChoseiKamokuRowDeleting As M_ZaiCFChoseiKamokuRowChangeEventHandler

        ''' <summary>
        ''' Adds a row that was made by NewM_ZaiCFChoseiKamokuRow and then filled in. The key and
        ''' null rules are checked at this point.
        ''' </summary>
        Public Overloads Sub AddM_ZaiCFChoseiKamokuRow(ByVal row As M_ZaiCFChoseiKamokuRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call and returns it, so the caller does not need a
        ''' separate NewRow.
        ''' </summary>
        Public Overloads Function AddM_ZaiCFChoseiKamokuRow( _
                    ByVal JimushoID As String, _
                    ByVal NaibuID As Integer, _
                    ByVal ChoseiInputKbn As String, _
                    ByVal ChoseiKamokuNaibuID As Integer, _
                    ByVal DisplayOrder As Integer, _
                    ByVal ChoseiKamokuCode As String, _
                    ByVal ChoseiKamokuName As String, _
                    ByVal ChoseiKamokuKbn As String, _
                    ByVal DeleteKahiKbn As Boolean, _
                    ByVal Biko As String, _
                    ByVal Kingaku As Decimal, _
                    ByVal RowVersion As Byte(), _
                    ByVal LastUpdateUserID As String, _
                    ByVal LastUpdateTime As Date) _
                            As M_ZaiCFChoseiKamokuRow

            ' NewRow returns the typed row class because NewRowFromBuilder is overridden.
            Dim rowM_ZaiCFChoseiKamokuRow As M_ZaiCFChoseiKamokuRow = CType(Me.NewRow, M_ZaiCFChoseiKamokuRow)
            ' The values are assigned by position, so their order must match the order in which
            ' InitClass adds the columns; fourteen values fill all fourteen columns. Reordering
            ' columns in InitClass without changing this array would silently put values in the
            ' wrong columns.
            rowM_ZaiCFChoseiKamokuRow.ItemArray = New Object() _
                            {JimushoID, NaibuID, ChoseiInputKbn, ChoseiKamokuNaibuID, _
                            DisplayOrder, ChoseiKamokuCode, ChoseiKamokuName, _
                            ChoseiKamokuKbn, DeleteKahiKbn, Biko, Kingaku, _
                            RowVersion, LastUpdateUserID, LastUpdateTime}
            ' Rows.Add enforces the primary key. A second row with the same four key values, for
            ' example JimushoID "A", NaibuID 1, ChoseiInputKbn "1" and ChoseiKamokuNaibuID 2,
            ' raises ConstraintException, and a Nothing key string is rejected because those
            ' columns disallow DBNull.
            Me.Rows.Add(rowM_ZaiCFChoseiKamokuRow)
            Return rowM_ZaiCFChoseiKamokuRow

        End Function

        ''' <summary>
        ''' Looks up one row by its full primary key and returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByJimushoIDNaibuIDChoseiInputKbnChoseiKamokuNaibuID( _
                    ByVal JimushoID As String, _
                    ByVal NaibuID As Integer, _
                    ByVal ChoseiInputKbn As String, _
                    ByVal ChoseiKamokuNaibuID As Integer) _
                            As M_ZaiCFChoseiKamokuRow

            ' The array order must match the key column order declared in InitClass. Rows.Find
            ' throws MissingPrimaryKeyException if the table has no primary key, which can happen
            ' when the schema came from XML without the key.
            Return CType(Me.Rows.Find(New Object() _
                                {JimushoID, NaibuID, ChoseiInputKbn, ChoseiKamokuNaibuID}), _
                         M_ZaiCFChoseiKamokuRow)
        End Function

        ''' <summary>
        ''' Lets For Each run directly over the table. Items come back typed as Object and can be
        ''' cast to M_ZaiCFChoseiKamokuRow.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator _
                    Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' The base Clone copies the schema but not the rows. InitVars then points the cached
        ''' column fields at the columns found by name in the clone.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As M_ZaiCFChoseiKamokuDataTable = CType(MyBase.Clone, M_ZaiCFChoseiKamokuDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Makes the base class produce the typed table class when it clones or copies this table.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New M_ZaiCFChoseiKamokuDataTable()
        End Function

        ''' <summary>
        ''' Resets every cached column field by name. A name that is not found leaves its field as
        ''' Nothing rather than failing here.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnChoseiInputKbn = MyBase.Columns("ChoseiInputKbn")
            Me.columnChoseiKamokuNaibuID = MyBase.Columns("ChoseiKamokuNaibuID")
            Me.columnDisplayOrder = MyBase.Columns("DisplayOrder")
            Me.columnChoseiKamokuCode = MyBase.Columns("ChoseiKamokuCode")
            Me.columnChoseiKamokuName = MyBase.Columns("ChoseiKamokuName")
            Me.columnChoseiKamokuKbn = MyBase.Columns("ChoseiKamokuKbn")
            Me.columnDeleteKahiKbn = MyBase.Columns("DeleteKahiKbn")
            Me.columnBiko = MyBase.Columns("Biko")
            Me.columnKingaku = MyBase.Columns("Kingaku")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub

        ''' <summary>
        ''' Creates the columns in the order that AddM_ZaiCFChoseiKamokuRow relies on, then adds the
        ''' key and the column rules.
        ''' </summary>
        Private Sub InitClass()
            Me.columnJimushoID = New DataColumn("JimushoID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New DataColumn("NaibuID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnChoseiInputKbn = New DataColumn("ChoseiInputKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiInputKbn)
            Me.columnChoseiKamokuNaibuID = New DataColumn("ChoseiKamokuNaibuID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiKamokuNaibuID)
            Me.columnDisplayOrder = New DataColumn("DisplayOrder", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayOrder)
            Me.columnChoseiKamokuCode = New DataColumn("ChoseiKamokuCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiKamokuCode)
            Me.columnChoseiKamokuName = New DataColumn("ChoseiKamokuName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiKamokuName)
            Me.columnChoseiKamokuKbn = New DataColumn("ChoseiKamokuKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiKamokuKbn)
            Me.columnDeleteKahiKbn = New DataColumn("DeleteKahiKbn", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleteKahiKbn)
            Me.columnBiko = New DataColumn("Biko", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBiko)
            Me.columnKingaku = New DataColumn("Kingaku", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku)
            Me.columnRowVersion = New DataColumn("RowVersion", GetType(Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New DataColumn("LastUpdateUserID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New DataColumn("LastUpdateTime", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)

            ' True marks this unique constraint as the primary key, which Rows.Find requires. The
            ' key order is JimushoID, NaibuID, ChoseiInputKbn, ChoseiKamokuNaibuID.
            Me.Constraints.Add(New UniqueConstraint("ZaiCFChoseiKamokuDataKey1", New DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnChoseiInputKbn, Me.columnChoseiKamokuNaibuID}, True))
            ' The four key columns must always hold a value, which is why the row class offers no
            ' IsNull or SetNull helpers for them.
            Me.columnJimushoID.AllowDBNull = False
            Me.columnNaibuID.AllowDBNull = False
            Me.columnChoseiInputKbn.AllowDBNull = False
            Me.columnChoseiKamokuNaibuID.AllowDBNull = False
            ' DataColumn.ReadOnly blocks edits to RowVersion once a row is in the table, so values
            ' for it are expected to come from loading rather than from user edits.
            Me.columnRowVersion.ReadOnly = True
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with the schema's defaults. It is not in Rows until it is
        ''' passed to AddM_ZaiCFChoseiKamokuRow.
        ''' </summary>
        Public Function NewM_ZaiCFChoseiKamokuRow() As M_ZaiCFChoseiKamokuRow
            Return CType(Me.NewRow, M_ZaiCFChoseiKamokuRow)
        End Function

        ''' <summary>
        ''' Called by NewRow and by loading code, so every row in this table is an
        ''' M_ZaiCFChoseiKamokuRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New M_ZaiCFChoseiKamokuRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type this table produces.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(M_ZaiCFChoseiKamokuRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged subscribers are notified before the
        ''' typed ones.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The check on the hidden event field skips creating the event arguments when nobody
            ' has subscribed.
            If (Not (Me.M_ZaiCFChoseiKamokuRowChangedEvent) Is Nothing) Then
                RaiseEvent M_ZaiCFChoseiKamokuRowChanged(Me, New M_ZaiCFChoseiKamokuRowChangeEvent(CType(e.Row, M_ZaiCFChoseiKamokuRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern for the changing event. Because it runs before the change is committed, a
        ''' typed handler that throws can stop the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_ZaiCFChoseiKamokuRowChangingEvent) Is Nothing) Then
                RaiseEvent M_ZaiCFChoseiKamokuRowChanging(Me, New M_ZaiCFChoseiKamokuRowChangeEvent(CType(e.Row, M_ZaiCFChoseiKamokuRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after a row has been marked Deleted. Reading that row's current values then
        ''' fails, so handlers should use e.Action and the row reference only.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_ZaiCFChoseiKamokuRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_ZaiCFChoseiKamokuRowDeleted(Me, New M_ZaiCFChoseiKamokuRowChangeEvent(CType(e.Row, M_ZaiCFChoseiKamokuRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before deletion; as with the changing event, a handler that throws can stop it.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_ZaiCFChoseiKamokuRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_ZaiCFChoseiKamokuRowDeleting(Me, New M_ZaiCFChoseiKamokuRowChangeEvent(CType(e.Row, M_ZaiCFChoseiKamokuRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' so no Deleted row is left for change tracking.
        ''' </summary>
        Public Sub RemoveM_ZaiCFChoseiKamokuRow(ByVal row As M_ZaiCFChoseiKamokuRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    ''' <summary>
    ''' Typed row. Each column has a raw Object property with an N prefix and a typed property. Each
    ''' non-key column also has an IsNull test and a SetNull method.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_ZaiCFChoseiKamokuRow
        Inherits DataRow

        ''' <summary>
        ''' The owning typed table, cached once so that the properties can reach its column
        ''' references.
        ''' </summary>
        Private tableM_ZaiCFChoseiKamoku As M_ZaiCFChoseiKamokuDataTable

        ''' <summary>
        ''' Only DataRowBuilder can create rows, so instances come only from the table's
        ''' NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is already set by the base constructor, so the cast succeeds for every row
            ' this table builds.
            Me.tableM_ZaiCFChoseiKamoku = CType(Me.Table, M_ZaiCFChoseiKamokuDataTable)
        End Sub

        ''' <summary>
        ''' N-prefixed properties read and write the stored value unconverted, so they can return or
        ''' accept DBNull. Callers use them to handle nulls themselves.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_ZaiCFChoseiKamoku.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiCFChoseiKamoku.JimushoIDColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' The typed getter passes the stored value through NStr before returning it as String. The
        ''' key columns have no try block because they cannot hold DBNull in the table.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return NStr(Me(Me.tableM_ZaiCFChoseiKamoku.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_ZaiCFChoseiKamoku.JimushoIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiCFChoseiKamoku.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiCFChoseiKamoku.NaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Same as JimushoID, using NInt for the Integer result.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return NInt(Me(Me.tableM_ZaiCFChoseiKamoku.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableM_ZaiCFChoseiKamoku.NaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NChoseiInputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiCFChoseiKamoku.ChoseiInputKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiCFChoseiKamoku.ChoseiInputKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ChoseiInputKbn() As String
            Get
                Return NStr(Me(Me.tableM_ZaiCFChoseiKamoku.ChoseiInputKbnColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_ZaiCFChoseiKamoku.ChoseiInputKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NChoseiKamokuNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiCFChoseiKamoku.ChoseiKamokuNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiCFChoseiKamoku.ChoseiKamokuNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ChoseiKamokuNaibuID() As Integer
            Get
                Return NInt(Me(Me.tableM_ZaiCFChoseiKamoku.ChoseiKamokuNaibuIDColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableM_ZaiCFChoseiKamoku.ChoseiKamokuNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NDisplayOrder() As Object
            Get
                Return Me(Me.tableM_ZaiCFChoseiKamoku.DisplayOrderColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiCFChoseiKamoku.DisplayOrderColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' For non-key columns, the typed getter wraps the conversion in a try block.
        ''' </summary>
        Public Property DisplayOrder() As Integer
            Get
                ' Any InvalidCastException from the conversion is rethrown as the standard
                ' typed-DataSet StrongTypingException, with the original as the inner exception.
                ' The message says the value is DBNull and cannot be read.
                Try
                    Return NInt(Me(Me.tableM_ZaiCFChoseiKamoku.DisplayOrderColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableM_ZaiCFChoseiKamoku.DisplayOrderColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NChoseiKamokuCode() As Object
            Get
                Return Me(Me.tableM_ZaiCFChoseiKamoku.ChoseiKamokuCodeColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiCFChoseiKamoku.ChoseiKamokuCodeColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ChoseiKamokuCode() As String
            Get
                Try
                    Return NStr(Me(Me.tableM_ZaiCFChoseiKamoku.ChoseiKamokuCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_ZaiCFChoseiKamoku.ChoseiKamokuCodeColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NChoseiKamokuName() As Object
            Get
                Return Me(Me.tableM_ZaiCFChoseiKamoku.ChoseiKamokuNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiCFChoseiKamoku.ChoseiKamokuNameColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ChoseiKamokuName() As String
            Get
                Try
                    Return NStr(Me(Me.tableM_ZaiCFChoseiKamoku.ChoseiKamokuNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_ZaiCFChoseiKamoku.ChoseiKamokuNameColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NChoseiKamokuKbn() As Object
            Get
                Return Me(Me.tableM_ZaiCFChoseiKamoku.ChoseiKamokuKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiCFChoseiKamoku.ChoseiKamokuKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ChoseiKamokuKbn() As String
            Get
                Try
                    Return NStr(Me(Me.tableM_ZaiCFChoseiKamoku.ChoseiKamokuKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_ZaiCFChoseiKamoku.ChoseiKamokuKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NDeleteKahiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiCFChoseiKamoku.DeleteKahiKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiCFChoseiKamoku.DeleteKahiKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property DeleteKahiKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableM_ZaiCFChoseiKamoku.DeleteKahiKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableM_ZaiCFChoseiKamoku.DeleteKahiKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NBiko() As Object
            Get
                Return Me(Me.tableM_ZaiCFChoseiKamoku.BikoColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiCFChoseiKamoku.BikoColumn.ColumnName) = Value
            End Set
        End Property

        Public Property Biko() As String
            Get
                Try
                    Return NStr(Me(Me.tableM_ZaiCFChoseiKamoku.BikoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_ZaiCFChoseiKamoku.BikoColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKingaku() As Object
            Get
                Return Me(Me.tableM_ZaiCFChoseiKamoku.KingakuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiCFChoseiKamoku.KingakuColumn.ColumnName) = Value
            End Set
        End Property

        Public Property Kingaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_ZaiCFChoseiKamoku.KingakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableM_ZaiCFChoseiKamoku.KingakuColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_ZaiCFChoseiKamoku.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiCFChoseiKamoku.RowVersionColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' RowVersion is a read-only column, so this setter and SetRowVersionNull are rejected with
        ''' ReadOnlyException for rows already in the table.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try
                    ' Unlike the other getters, no NullReplace helper is used. A DBNull value
                    ' fails the Byte() cast, and the Catch turns that into StrongTypingException.
                    Return CType(Me(Me.tableM_ZaiCFChoseiKamoku.RowVersionColumn.ColumnName), Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Byte())
                Me(Me.tableM_ZaiCFChoseiKamoku.RowVersionColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_ZaiCFChoseiKamoku.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiCFChoseiKamoku.LastUpdateUserIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return NStr(Me(Me.tableM_ZaiCFChoseiKamoku.LastUpdateUserIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_ZaiCFChoseiKamoku.LastUpdateUserIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_ZaiCFChoseiKamoku.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_ZaiCFChoseiKamoku.LastUpdateTimeColumn.ColumnName) = Value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try
                    ' CType from DBNull to Date throws InvalidCastException, so a null
                    ' LastUpdateTime always ends in StrongTypingException rather than a default
                    ' date.
                    Return CType(Me(Me.tableM_ZaiCFChoseiKamoku.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableM_ZaiCFChoseiKamoku.LastUpdateTimeColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' IsNull checks let callers avoid the typed getters' exceptions. Test this first, then
        ''' read DisplayOrder only when it returns False.
        ''' </summary>
        Public Function IsDisplayOrderNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiCFChoseiKamoku.DisplayOrderColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Convert.DBNull is DBNull.Value, so this stores a database null that IsDisplayOrderNull
        ''' then reports as True.
        ''' </summary>
        Public Sub SetDisplayOrderNull()
            Me(Me.tableM_ZaiCFChoseiKamoku.DisplayOrderColumn.ColumnName) = Convert.DBNull
        End Sub

        Public Function IsChoseiKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiCFChoseiKamoku.ChoseiKamokuCodeColumn.ColumnName)
        End Function

        Public Sub SetChoseiKamokuCodeNull()
            Me(Me.tableM_ZaiCFChoseiKamoku.ChoseiKamokuCodeColumn.ColumnName) = Convert.DBNull
        End Sub

        Public Function IsChoseiKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiCFChoseiKamoku.ChoseiKamokuNameColumn.ColumnName)
        End Function

        Public Sub SetChoseiKamokuNameNull()
            Me(Me.tableM_ZaiCFChoseiKamoku.ChoseiKamokuNameColumn.ColumnName) = Convert.DBNull
        End Sub

        Public Function IsChoseiKamokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiCFChoseiKamoku.ChoseiKamokuKbnColumn.ColumnName)
        End Function

        Public Sub SetChoseiKamokuKbnNull()
            Me(Me.tableM_ZaiCFChoseiKamoku.ChoseiKamokuKbnColumn.ColumnName) = Convert.DBNull
        End Sub

        Public Function IsDeleteKahiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiCFChoseiKamoku.DeleteKahiKbnColumn.ColumnName)
        End Function

        Public Sub SetDeleteKahiKbnNull()
            Me(Me.tableM_ZaiCFChoseiKamoku.DeleteKahiKbnColumn.ColumnName) = Convert.DBNull
        End Sub

        Public Function IsBikoNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiCFChoseiKamoku.BikoColumn.ColumnName)
        End Function

        Public Sub SetBikoNull()
            Me(Me.tableM_ZaiCFChoseiKamoku.BikoColumn.ColumnName) = Convert.DBNull
        End Sub

        Public Function IsKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiCFChoseiKamoku.KingakuColumn.ColumnName)
        End Function

        Public Sub SetKingakuNull()
            Me(Me.tableM_ZaiCFChoseiKamoku.KingakuColumn.ColumnName) = Convert.DBNull
        End Sub

        ''' <summary>
        ''' A freshly made row that has not yet been loaded from storage normally reports True here.
        ''' </summary>
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiCFChoseiKamoku.RowVersionColumn.ColumnName)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_ZaiCFChoseiKamoku.RowVersionColumn.ColumnName) = Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiCFChoseiKamoku.LastUpdateUserIDColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_ZaiCFChoseiKamoku.LastUpdateUserIDColumn.ColumnName) = Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiCFChoseiKamoku.LastUpdateTimeColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_ZaiCFChoseiKamoku.LastUpdateTimeColumn.ColumnName) = Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event arguments for the four typed row events: the affected typed row and the DataRowAction
    ''' taken from the base event.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_ZaiCFChoseiKamokuRowChangeEvent
        Inherits EventArgs

        Private eventRow As M_ZaiCFChoseiKamokuRow
        Private eventAction As DataRowAction

        ''' <summary>
        ''' Both values are fixed at construction and exposed read-only.
        ''' </summary>
        Public Sub New(ByVal row As M_ZaiCFChoseiKamokuRow, ByVal action As DataRowAction)
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As M_ZaiCFChoseiKamokuRow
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
    ''' Handler signature shared by all four typed row events of the table.
    ''' </summary>
    Public Delegate Sub M_ZaiCFChoseiKamokuRowChangeEventHandler(ByVal sender As Object, ByVal e As M_ZaiCFChoseiKamokuRowChangeEvent)

End Class
