' Defines a typed DataSet holding one table, M_CmmKomonsakiShoriKbn, with typed rows and typed
' row-change events. The outer class owns the table and keeps its field pointing at that table.
' The nested table class keeps a field for each of its twelve columns. Rows reach their columns
' through the table they were built in. Both InitVars methods must run after any path that builds
' the schema from outside the class, that is deserialization, XML reading or cloning. If they
' don't, the cached fields keep pointing at objects that are no longer in the Tables or Columns
' collections.
Option Explicit On
Option Strict On

Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' The container exposes the typed table and rebuilds it along three paths: the default
''' constructor, binary deserialization and XML reading. In the first path InitClass creates the
''' schema in code. In the other two the schema is read into a plain DataSet and merged in.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 ToolboxItem(True), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class CmmKomonsakiShoriKbnData
    Inherits DataSet

    ''' <summary>
    ''' Used as the DataSetName that InitClass sets, so a freshly built instance is named after this
    ''' class.
    ''' </summary>
    Public Const TypeDataSetId As String = "CmmKomonsakiShoriKbnData"

    ''' <summary>
    ''' Cached reference to the single typed table. It becomes Nothing whenever InitVars runs while
    ''' no table of that name is in Tables.
    ''' </summary>
    Private tableM_CmmKomonsakiShoriKbn As M_CmmKomonsakiShoriKbnDataTable

    ''' <summary>
    ''' Builds the schema in code and then watches the schema collections, so the cached table field
    ''' is rebound whenever a table or relation is removed.
    ''' </summary>
    Public Sub New()

        MyBase.New()


        ' InitClass runs before the handlers are attached, so adding the typed table here does not
        ' raise SchemaChanged.
        InitClass()

        ' One handler instance serves both collections. SchemaChanged reacts only to removals, so
        ' adding tables or relations later leaves the cached field alone.
        Dim sch As New ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
        AddHandler Tables.CollectionChanged, sch
        AddHandler Relations.CollectionChanged, sch

    End Sub


    ''' <summary>
    ''' Deserialization constructor. It prefers the schema stored under "XmlSchema" in the
    ''' serialization info and falls back to the code-built schema only when no such entry is
    ''' present. Row data is loaded afterwards in both cases.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)


        MyBase.New()

        ' The schema arrives as an XML string and is parsed into a throwaway DataSet, so its table
        ' settings can be copied before any data is loaded.
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Not (schema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(schema)))
            ' The typed table built from the parsed table copies only table-level settings, not
            ' columns. The columns are added later by the Merge below, because
            ' MissingSchemaAction.Add brings in every column the typed table lacks.
            If (Not (ds.Tables("M_CmmKomonsakiShoriKbn")) Is Nothing) Then
                Tables.Add(New M_CmmKomonsakiShoriKbnDataTable(ds.Tables("M_CmmKomonsakiShoriKbn")))
            End If
            ' Dataset-level settings come from the stored schema rather than from InitClass. A
            ' serialized instance therefore keeps whatever locale and case sensitivity it had when
            ' it was written.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge matches tables by name. The typed table added above receives the columns and
            ' constraints of the parsed table, and any other tables in the stream are added as
            ' plain DataTables.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow Merge. Before the merge the typed table has no columns, so
            ' binding earlier would leave every column field Nothing.
            Me.InitVars()
        Else
            ' With no stored schema, the table and its twelve columns are built exactly as in the
            ' default constructor.
            Me.InitClass()
        End If
        ' Row data is read only after the schema is in place, so the values land in the typed
        ' table.
        Me.GetSerializationData(info, context)


        ' Attached last, so the table additions made while rebuilding the schema above do not
        ' trigger SchemaChanged.
        Dim sch As New ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
        AddHandler Tables.CollectionChanged, sch
        AddHandler Relations.CollectionChanged, sch

    End Sub


    ''' <summary>
    ''' The attributes hide the property from property grids and tell the designer to serialize the
    ''' table's contents rather than the reference.
    ''' </summary>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content), ComponentModel.Browsable(False)> _
        Public ReadOnly Property M_CmmKomonsakiShoriKbn() As M_CmmKomonsakiShoriKbnDataTable
        Get
            Return (Me.tableM_CmmKomonsakiShoriKbn)
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this class. InitVars then points the
    ''' clone's cached fields at the clone's own table and columns, not at this instance's.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

        Dim cln As CmmKomonsakiShoriKbnData = CType(MyBase.Clone, CmmKomonsakiShoriKbnData)
        cln.InitVars()
        Return cln

    End Function


    ''' <summary>
    ''' Returning False keeps the Tables collection out of design-time serialization. The typed
    ''' table is always rebuilt by the class itself.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean

        Return False

    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, but for the Relations collection. This DataSet defines no
    ''' relations itself.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean

        Return False

    End Function

    ''' <summary>
    ''' Called when the DataSet is read through XML serialization. It uses the same parse-then-merge
    ''' pattern as the deserialization constructor, with the XML data itself as the source.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Xml.XmlReader)

        ' Reset empties Tables. The resulting Remove notification runs SchemaChanged and then
        ' InitVars, which leaves the cached table field Nothing until the typed table is added
        ' again below.
        Me.Reset()
        Dim ds As DataSet = New DataSet
        ' The XML is read into a plain DataSet. The schema it contains, or the schema inferred
        ' from it, decides which columns arrive through the Merge below.
        ds.ReadXml(reader)
        ' If the XML holds no table with this name, no typed table is added. After InitVars the
        ' M_CmmKomonsakiShoriKbn property then returns Nothing.
        If (Not (ds.Tables("M_CmmKomonsakiShoriKbn")) Is Nothing) Then
            Tables.Add(New M_CmmKomonsakiShoriKbnDataTable(ds.Tables("M_CmmKomonsakiShoriKbn")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        ' The Merge brings in both columns and rows. The typed table started with neither, so
        ' everything it holds comes from the XML.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        ' Rebinds the column fields to the columns the Merge just created. The typed row
        ' properties look columns up through these fields.
        Me.InitVars()

    End Sub

    ''' <summary>
    ''' Produces an XmlSchema object by writing this DataSet's schema to memory and parsing it back.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As Xml.Schema.XmlSchema

        Dim stream As New IO.MemoryStream
        Me.WriteXmlSchema(New Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound after writing, or the reader starts at the end and finds no
        ' schema to read.
        stream.Position = 0
        Return Xml.Schema.XmlSchema.Read(New Xml.XmlTextReader(stream), Nothing)

    End Function

    ''' <summary>
    ''' Rebinds the cached table field by name, then has the table rebind its column fields. It is
    ''' safe to call when no such table exists.
    ''' </summary>
    Friend Sub InitVars()

        ' CType throws InvalidCastException if a table with this name exists but is a plain
        ' DataTable rather than the typed table. A missing table simply yields Nothing.
        Me.tableM_CmmKomonsakiShoriKbn = CType(Me.Tables("M_CmmKomonsakiShoriKbn"), M_CmmKomonsakiShoriKbnDataTable)
        If (Not (Me.tableM_CmmKomonsakiShoriKbn) Is Nothing) Then
            Me.tableM_CmmKomonsakiShoriKbn.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Code-built schema used by the default constructor, and by deserialization when no schema is
    ''' stored. The table adds its own columns and key in its default constructor.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' The locale is fixed to en-US regardless of the machine culture, so culture-dependent
        ' operations such as string comparison behave the same everywhere.
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True

        ' The table is created before it is added, so its columns and primary key already exist
        ' when the DataSet takes it over.
        Me.tableM_CmmKomonsakiShoriKbn = New M_CmmKomonsakiShoriKbnDataTable
        Tables.Add(Me.tableM_CmmKomonsakiShoriKbn)
    End Sub


    ''' <summary>
    ''' Keeps the typed table property itself out of design-time serialization.
    ''' </summary>
    Private Function ShouldSerializeM_CmmKomonsakiShoriKbn() As Boolean

        Return False

    End Function

    ''' <summary>
    ''' Fires for changes to both Tables and Relations. On any removal, InitVars re-reads the table
    ''' by name, so the cached field never points to a table that has left the collection.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As ComponentModel.CollectionChangeEventArgs)

        ' Additions and refreshes are ignored. Code that adds a replacement table must call
        ' InitVars itself, as the constructors and ReadXmlSerializable do.
        If (e.Action = ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If

    End Sub


    ''' <summary>
    ''' Typed table with twelve columns and a composite primary key on JimushoID, NaibuID and
    ''' SubSystemID. It caches each column for quick access by the typed row and relays the base
    ''' row-change notifications as typed events.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_CmmKomonsakiShoriKbnDataTable

        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields. InitClass fills them when the table builds its own columns, and InitVars
        ''' fills them again by name when the columns come from elsewhere.
        ''' </summary>
        Private columnJimushoID As DataColumn
        Private columnNaibuID As DataColumn
        Private columnSubSystemID As DataColumn
        Private columnSubSystemUseFlg As DataColumn
        Private columnFromJigyoNendo As DataColumn
        Private columnToJigyoNendo As DataColumn
        Private columnDataVersion As DataColumn
        Private columnShorijokyoKbn As DataColumn
        Private columnConvertKbn As DataColumn
        Private columnRowVersion As DataColumn
        Private columnLastUpdateUserID As DataColumn
        Private columnLastUpdateTime As DataColumn

        ''' <summary>
        ''' Builds a complete table with all columns, the key and the null rules. CreateInstance
        ''' also uses this constructor, so clones start from the full schema.
        ''' </summary>
        Friend Sub New()

            MyBase.New("M_CmmKomonsakiShoriKbn")

            Me.InitClass()

        End Sub

        ''' <summary>
        ''' Copy constructor used while rebuilding from a parsed schema. It copies table-level
        ''' settings only and creates no columns. The source table must belong to a DataSet, because
        ''' its settings are compared with that DataSet's.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)

            MyBase.New(table.TableName)

            ' The setting is copied only when the source table overrides its DataSet. Otherwise it
            ' is left unset, so the table follows the DataSet it joins.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If

            ' Locales are compared by their ToString names. For example, a table at "ja-JP" inside
            ' a DataSet at "en-US" keeps "ja-JP", while a table matching its DataSet inherits the
            ' locale.
            If table.Locale.ToString() <> table.DataSet.Locale.ToString() Then
                Me.Locale = table.Locale
            End If

            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If

            ' Prefix, MinimumCapacity and DisplayExpression are always copied, whether or not they
            ' differ from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression

        End Sub


        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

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

        Friend ReadOnly Property SubSystemIDColumn() As DataColumn
            Get
                Return Me.columnSubSystemID
            End Get
        End Property

        Friend ReadOnly Property SubSystemUseFlgColumn() As DataColumn
            Get
                Return Me.columnSubSystemUseFlg
            End Get
        End Property

        Friend ReadOnly Property FromJigyoNendoColumn() As DataColumn
            Get
                Return Me.columnFromJigyoNendo
            End Get
        End Property

        Friend ReadOnly Property ToJigyoNendoColumn() As DataColumn
            Get
                Return Me.columnToJigyoNendo
            End Get
        End Property

        Friend ReadOnly Property DataVersionColumn() As DataColumn
            Get
                Return Me.columnDataVersion
            End Get
        End Property

        Friend ReadOnly Property ShorijokyoKbnColumn() As DataColumn
            Get
                Return Me.columnShorijokyoKbn
            End Get
        End Property

        Friend ReadOnly Property ConvertKbnColumn() As DataColumn
            Get
                Return Me.columnConvertKbn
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
        ''' Indexes Rows by position and casts to the typed row. An out-of-range index throws from
        ''' the Rows collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As M_CmmKomonsakiShoriKbnRow
            Get
                Return CType(Me.Rows(index), M_CmmKomonsakiShoriKbnRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed versions of the four base row events. They are raised only after the base handlers
        ''' have run.
        ''' </summary>
        Public Event M_CmmKomonsakiShoriKbnRowChanged As M_CmmKomonsakiShoriKbnRowChangeEventHandler
        Public Event M_CmmKomonsakiShoriKbnRowChanging As M_CmmKomonsakiShoriKbnRowChangeEventHandler
        Public Event M_CmmKomonsakiShoriKbnRowDeleted As M_CmmKomonsakiShoriKbnRowChangeEventHandler
        Public Event M_CmmKomonsakiShoriKbnRowDeleting As M_CmmKomonsakiShoriKbnRowChangeEventHandler

        ''' <summary>
        ''' Adds a row that is already filled. The key must be non-null and unique, or Rows.Add
        ''' throws.
        ''' </summary>
        Public Overloads Sub AddM_CmmKomonsakiShoriKbnRow(ByVal row As M_CmmKomonsakiShoriKbnRow)

            Me.Rows.Add(row)

        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call. The parameter order must match the column
        ''' order built in InitClass, because the values are assigned positionally through
        ''' ItemArray.
        ''' </summary>
        Public Overloads Function AddM_CmmKomonsakiShoriKbnRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal SubSystemID As String, ByVal SubSystemUseFlg As Boolean, ByVal FromJigyoNendo As Date, ByVal ToJigyoNendo As Date, ByVal DataVersion As Integer, ByVal ShorijokyoKbn As Boolean, ByVal ConvertKbn As Boolean, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_CmmKomonsakiShoriKbnRow

            Dim rowM_CmmKomonsakiShoriKbnRow As M_CmmKomonsakiShoriKbnRow = CType(Me.NewRow, M_CmmKomonsakiShoriKbnRow)
            ' ItemArray maps by position. Swapping two parameters of the same type, such as
            ' JimushoID and SubSystemID, silently stores each in the other's column.
            rowM_CmmKomonsakiShoriKbnRow.ItemArray = New Object() {JimushoID, NaibuID, SubSystemID, SubSystemUseFlg, FromJigyoNendo, ToJigyoNendo, DataVersion, ShorijokyoKbn, ConvertKbn, RowVersion, LastUpdateUserID, LastUpdateTime}
            Me.Rows.Add(rowM_CmmKomonsakiShoriKbnRow)
            Return rowM_CmmKomonsakiShoriKbnRow

        End Function

        ''' <summary>
        ''' Looks a row up by the primary key. The values must be given in key order, and the result
        ''' is Nothing when no row matches.
        ''' </summary>
        Public Function FindByJimushoIDNaibuIDSubSystemID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal SubSystemID As String) As M_CmmKomonsakiShoriKbnRow

            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, SubSystemID}), M_CmmKomonsakiShoriKbnRow)

        End Function

        ''' <summary>
        ''' Enumerates Rows, so a For Each over this table yields typed rows as Object. Deleted rows
        ''' are included.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            Return Me.Rows.GetEnumerator

        End Function

        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance. InitVars then rebinds the copy's
        ''' column fields to the copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable

            Dim cln As M_CmmKomonsakiShoriKbnDataTable = CType(MyBase.Clone, M_CmmKomonsakiShoriKbnDataTable)
            cln.InitVars()
            Return cln

        End Function

        ''' <summary>
        ''' Lets the base Clone and Copy create the typed table instead of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable

            Return New M_CmmKomonsakiShoriKbnDataTable

        End Function

        ''' <summary>
        ''' Looks up each column by name. A name missing from Columns leaves its field Nothing, and
        ''' any typed row property using that field then fails with NullReferenceException.
        ''' </summary>
        Friend Sub InitVars()

            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnSubSystemID = MyBase.Columns("SubSystemID")
            Me.columnSubSystemUseFlg = MyBase.Columns("SubSystemUseFlg")
            Me.columnFromJigyoNendo = MyBase.Columns("FromJigyoNendo")
            Me.columnToJigyoNendo = MyBase.Columns("ToJigyoNendo")
            Me.columnDataVersion = MyBase.Columns("DataVersion")
            Me.columnShorijokyoKbn = MyBase.Columns("ShorijokyoKbn")
            Me.columnConvertKbn = MyBase.Columns("ConvertKbn")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")

        End Sub

        ''' <summary>
        ''' Builds the twelve columns in the order that ItemArray in AddM_CmmKomonsakiShoriKbnRow
        ''' depends on, then adds the key and the null rules.
        ''' </summary>
        Private Sub InitClass()

            Me.columnJimushoID = New DataColumn("JimushoID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New DataColumn("NaibuID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnSubSystemID = New DataColumn("SubSystemID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubSystemID)
            Me.columnSubSystemUseFlg = New DataColumn("SubSystemUseFlg", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubSystemUseFlg)
            Me.columnFromJigyoNendo = New DataColumn("FromJigyoNendo", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendo)
            Me.columnToJigyoNendo = New DataColumn("ToJigyoNendo", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendo)
            Me.columnDataVersion = New DataColumn("DataVersion", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataVersion)
            Me.columnShorijokyoKbn = New DataColumn("ShorijokyoKbn", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShorijokyoKbn)
            Me.columnConvertKbn = New DataColumn("ConvertKbn", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConvertKbn)
            Me.columnRowVersion = New DataColumn("RowVersion", GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New DataColumn("LastUpdateUserID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New DataColumn("LastUpdateTime", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)

            ' The final True makes this unique constraint the table's primary key, which Rows.Find
            ' requires. Once the table joins the DataSet, comparisons follow its CaseSensitive =
            ' False. Rows keyed ("A1", 5, "X") and ("a1", 5, "X") therefore collide, and adding
            ' the second throws ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("CmmKomonsakiShoriKbnDataKey1", New DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnSubSystemID}, True))
            ' The three key columns reject DBNull, so a row added with any of them unset throws
            ' NoNullAllowedException. The other nine columns may hold DBNull.
            Me.columnJimushoID.AllowDBNull = False
            Me.columnNaibuID.AllowDBNull = False
            Me.columnSubSystemID.AllowDBNull = False
            ' RowVersion cannot be changed through normal editing once a row is part of the table.
            Me.columnRowVersion.ReadOnly = True

        End Sub

        ''' <summary>
        ''' Creates a detached typed row built from this table's schema. It is not in Rows until it
        ''' is added.
        ''' </summary>
        Public Function NewM_CmmKomonsakiShoriKbnRow() As M_CmmKomonsakiShoriKbnRow

            Return CType(Me.NewRow, M_CmmKomonsakiShoriKbnRow)

        End Function

        ''' <summary>
        ''' Every row this table creates goes through this override, so rows are always of the typed
        ''' row class. The typed casts elsewhere rely on that.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            Return New M_CmmKomonsakiShoriKbnRow(builder)

        End Function

        ''' <summary>
        ''' Tells the base table which row type to use when it creates typed arrays of rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type

            Return GetType(M_CmmKomonsakiShoriKbnRow)

        End Function

        ''' <summary>
        ''' The base handlers run first. The typed event is raised only when someone has subscribed,
        ''' and it carries the same row and action cast to the typed row.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)

            MyBase.OnRowChanged(e)
            ' The hidden ...Event field is Nothing when there are no subscribers. The check avoids
            ' building event arguments for nobody.
            If (Not (Me.M_CmmKomonsakiShoriKbnRowChangedEvent) Is Nothing) Then
                RaiseEvent M_CmmKomonsakiShoriKbnRowChanged(Me, New M_CmmKomonsakiShoriKbnRowChangeEvent(CType(e.Row, M_CmmKomonsakiShoriKbnRow), e.Action))
            End If

        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)

            MyBase.OnRowChanging(e)
            If (Not (Me.M_CmmKomonsakiShoriKbnRowChangingEvent) Is Nothing) Then
                RaiseEvent M_CmmKomonsakiShoriKbnRowChanging(Me, New M_CmmKomonsakiShoriKbnRowChangeEvent(CType(e.Row, M_CmmKomonsakiShoriKbnRow), e.Action))
            End If

        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)

            MyBase.OnRowDeleted(e)
            If (Not (Me.M_CmmKomonsakiShoriKbnRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_CmmKomonsakiShoriKbnRowDeleted(Me, New M_CmmKomonsakiShoriKbnRowChangeEvent(CType(e.Row, M_CmmKomonsakiShoriKbnRow), e.Action))
            End If

        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)

            MyBase.OnRowDeleting(e)
            If (Not (Me.M_CmmKomonsakiShoriKbnRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_CmmKomonsakiShoriKbnRowDeleting(Me, New M_CmmKomonsakiShoriKbnRowChangeEvent(CType(e.Row, M_CmmKomonsakiShoriKbnRow), e.Action))
            End If

        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the deletion at once. The row disappears from
        ''' Rows instead of staying there with state Deleted.
        ''' </summary>
        Public Sub RemoveM_CmmKomonsakiShoriKbnRow(ByVal row As M_CmmKomonsakiShoriKbnRow)

            Me.Rows.Remove(row)

        End Sub

    End Class


    ''' <summary>
    ''' Typed row. Each column has two properties: an N-prefixed one that reads and writes the raw
    ''' value, DBNull included, and a typed one. The nullable columns also have Is...Null and
    ''' Set...Null helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
       Public Class M_CmmKomonsakiShoriKbnRow

        Inherits DataRow

        ''' <summary>
        ''' The owning table, fixed when the row is built. Every property reaches its column name
        ''' through this table's cached column fields.
        ''' </summary>
        Private tableM_CmmKomonsakiShoriKbn As M_CmmKomonsakiShoriKbnDataTable

        ''' <summary>
        ''' Rows are built only by the table, through NewRowFromBuilder, so Me.Table is always the
        ''' typed table at this point.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)

            MyBase.New(rb)
            Me.tableM_CmmKomonsakiShoriKbn = CType(Me.Table, M_CmmKomonsakiShoriKbnDataTable)

        End Sub

        ''' <summary>
        ''' The N-prefixed properties pass values through untouched. They can read or store DBNull
        ''' where the typed property cannot.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiShoriKbn.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_CmmKomonsakiShoriKbn.JimushoIDColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' The typed key getters have no InvalidCastException handling. A conversion failure in
        ''' NullReplace propagates unchanged instead of becoming a StrongTypingException.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return (NullReplace.NStr(Me(Me.tableM_CmmKomonsakiShoriKbn.JimushoIDColumn.ColumnName)))
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_CmmKomonsakiShoriKbn.JimushoIDColumn.ColumnName) = Value
            End Set
        End Property


        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiShoriKbn.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_CmmKomonsakiShoriKbn.NaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NaibuID() As Integer
            Get
                Return (NullReplace.NInt(Me(Me.tableM_CmmKomonsakiShoriKbn.NaibuIDColumn.ColumnName)))
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableM_CmmKomonsakiShoriKbn.NaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NSubSystemID() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiShoriKbn.SubSystemIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_CmmKomonsakiShoriKbn.SubSystemIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property SubSystemID() As String
            Get
                Return (NullReplace.NStr(Me(Me.tableM_CmmKomonsakiShoriKbn.SubSystemIDColumn.ColumnName)))
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_CmmKomonsakiShoriKbn.SubSystemIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NSubSystemUseFlg() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiShoriKbn.SubSystemUseFlgColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_CmmKomonsakiShoriKbn.SubSystemUseFlgColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Any InvalidCastException from the conversion is rethrown as a StrongTypingException,
        ''' with the original exception kept as the inner exception.
        ''' </summary>
        Public Property SubSystemUseFlg() As Boolean
            Get
                Try
                    Return (NullReplace.NBool(Me(Me.tableM_CmmKomonsakiShoriKbn.SubSystemUseFlgColumn.ColumnName)))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("値は DBNull であるため、取得できません。", e))
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableM_CmmKomonsakiShoriKbn.SubSystemUseFlgColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NFromJigyoNendo() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiShoriKbn.FromJigyoNendoColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_CmmKomonsakiShoriKbn.FromJigyoNendoColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Has no null substitution. Reading this column while it holds DBNull makes the CType
        ''' below throw InvalidCastException, which surfaces as StrongTypingException. Check
        ''' IsFromJigyoNendoNull first, or use NFromJigyoNendo.
        ''' </summary>
        Public Property FromJigyoNendo() As Date
            Get
                Try
                    ' CType of DBNull to Date throws InvalidCastException. That is the case the
                    ' Catch turns into StrongTypingException.
                    Return (CType(Me(Me.tableM_CmmKomonsakiShoriKbn.FromJigyoNendoColumn.ColumnName), Date))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("値は DBNull であるため、取得できません。", e))
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableM_CmmKomonsakiShoriKbn.FromJigyoNendoColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NToJigyoNendo() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiShoriKbn.ToJigyoNendoColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_CmmKomonsakiShoriKbn.ToJigyoNendoColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ToJigyoNendo() As Date
            Get
                Try
                    Return (CType(Me(Me.tableM_CmmKomonsakiShoriKbn.ToJigyoNendoColumn.ColumnName), Date))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("値は DBNull であるため、取得できません。", e))
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableM_CmmKomonsakiShoriKbn.ToJigyoNendoColumn.ColumnName) = Value
            End Set
        End Property


        Public Property NDataVersion() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiShoriKbn.DataVersionColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_CmmKomonsakiShoriKbn.DataVersionColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' The typed setters cannot store DBNull. To clear the column, use SetDataVersionNull or
        ''' assign through NDataVersion.
        ''' </summary>
        Public Property DataVersion() As Integer
            Get
                Try
                    Return (NullReplace.NInt(Me(Me.tableM_CmmKomonsakiShoriKbn.DataVersionColumn.ColumnName)))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("値は DBNull であるため、取得できません。", e))
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableM_CmmKomonsakiShoriKbn.DataVersionColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShorijokyoKbn() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiShoriKbn.ShorijokyoKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_CmmKomonsakiShoriKbn.ShorijokyoKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ShorijokyoKbn() As Boolean
            Get
                Try
                    Return (NullReplace.NBool(Me(Me.tableM_CmmKomonsakiShoriKbn.ShorijokyoKbnColumn.ColumnName)))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("値は DBNull であるため、取得できません。", e))
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableM_CmmKomonsakiShoriKbn.ShorijokyoKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NConvertKbn() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiShoriKbn.ConvertKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_CmmKomonsakiShoriKbn.ConvertKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ConvertKbn() As Boolean
            Get
                Try
                    Return (NullReplace.NBool(Me(Me.tableM_CmmKomonsakiShoriKbn.ConvertKbnColumn.ColumnName)))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("値は DBNull であるため、取得できません。", e))
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableM_CmmKomonsakiShoriKbn.ConvertKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiShoriKbn.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_CmmKomonsakiShoriKbn.RowVersionColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored array itself rather than a copy, so changing its bytes changes the
        ''' row's value without any row-change event. A DBNull value raises StrongTypingException.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try
                    Return (CType(Me(Me.tableM_CmmKomonsakiShoriKbn.RowVersionColumn.ColumnName), Byte()))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("値は DBNull であるため、取得できません。", e))
                End Try
            End Get
            Set(ByVal Value As Byte())
                Me(Me.tableM_CmmKomonsakiShoriKbn.RowVersionColumn.ColumnName) = Value
            End Set
        End Property


        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiShoriKbn.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_CmmKomonsakiShoriKbn.LastUpdateUserIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return (NullReplace.NStr(Me(Me.tableM_CmmKomonsakiShoriKbn.LastUpdateUserIDColumn.ColumnName)))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("値は DBNull であるため、取得できません。", e))
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_CmmKomonsakiShoriKbn.LastUpdateUserIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiShoriKbn.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_CmmKomonsakiShoriKbn.LastUpdateTimeColumn.ColumnName) = Value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return (CType(Me(Me.tableM_CmmKomonsakiShoriKbn.LastUpdateTimeColumn.ColumnName), Date))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("値は DBNull であるため、取得できません。", e))
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableM_CmmKomonsakiShoriKbn.LastUpdateTimeColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Helpers like this exist only for the nine nullable columns. The key columns never hold
        ''' DBNull once a row is in the table.
        ''' </summary>
        Public Function IsSubSystemUseFlgNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiShoriKbn.SubSystemUseFlgColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull and raises the usual change events. A later read of the typed
        ''' SubSystemUseFlg then depends on how NullReplace.NBool treats DBNull.
        ''' </summary>
        Public Sub SetSubSystemUseFlgNull()
            Me(Me.tableM_CmmKomonsakiShoriKbn.SubSystemUseFlgColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsFromJigyoNendoNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiShoriKbn.FromJigyoNendoColumn.ColumnName)
        End Function

        Public Sub SetFromJigyoNendoNull()
            Me(Me.tableM_CmmKomonsakiShoriKbn.FromJigyoNendoColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsToJigyoNendoNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiShoriKbn.ToJigyoNendoColumn.ColumnName)
        End Function

        Public Sub SetToJigyoNendoNull()
            Me(Me.tableM_CmmKomonsakiShoriKbn.ToJigyoNendoColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsDataVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiShoriKbn.DataVersionColumn.ColumnName)
        End Function

        Public Sub SetDataVersionNull()
            Me(Me.tableM_CmmKomonsakiShoriKbn.DataVersionColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShorijokyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiShoriKbn.ShorijokyoKbnColumn.ColumnName)
        End Function

        Public Sub SetShorijokyoKbnNull()
            Me(Me.tableM_CmmKomonsakiShoriKbn.ShorijokyoKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsConvertKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiShoriKbn.ConvertKbnColumn.ColumnName)
        End Function

        Public Sub SetConvertKbnNull()
            Me(Me.tableM_CmmKomonsakiShoriKbn.ConvertKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The pattern for RowVersion is the same as for the other columns, but the column is
        ''' read-only, so SetRowVersionNull on a row already in the table is subject to that
        ''' restriction.
        ''' </summary>
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiShoriKbn.RowVersionColumn.ColumnName)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_CmmKomonsakiShoriKbn.RowVersionColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiShoriKbn.LastUpdateUserIDColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_CmmKomonsakiShoriKbn.LastUpdateUserIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiShoriKbn.LastUpdateTimeColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_CmmKomonsakiShoriKbn.LastUpdateTimeColumn.ColumnName) = System.Convert.DBNull
        End Sub

    End Class


    ''' <summary>
    ''' Event data for the four typed row events. It carries the row as the typed row and the
    ''' DataRowAction from the base event.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_CmmKomonsakiShoriKbnRowChangeEvent

        Inherits EventArgs
        Private eventRow As M_CmmKomonsakiShoriKbnRow
        Private eventAction As DataRowAction

        ''' <summary>
        ''' Both values are fixed at construction and exposed read-only, so handlers cannot change
        ''' what other handlers see.
        ''' </summary>
        Public Sub New(ByVal row As M_CmmKomonsakiShoriKbnRow, ByVal action As DataRowAction)

            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action

        End Sub

        Public ReadOnly Property Row() As M_CmmKomonsakiShoriKbnRow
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
    ''' Signature shared by the table's Changed, Changing, Deleted and Deleting events.
    ''' </summary>
    Public Delegate Sub M_CmmKomonsakiShoriKbnRowChangeEventHandler(ByVal sender As Object, ByVal e As M_CmmKomonsakiShoriKbnRowChangeEvent)

End Class
