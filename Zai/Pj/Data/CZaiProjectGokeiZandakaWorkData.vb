' A typed DataSet holding one table, C_ZaiProjectGokeiZandakaWork, whose nested DataTable class
' gives typed access to its rows and a fixed set of columns. When it is constructed directly,
' InitClass builds the schema. When it is deserialized, or read through ReadXmlSerializable, the
' schema and data are first loaded into a scratch DataSet and then merged into this instance. The
' field tableC_ZaiProjectGokeiZandakaWork is shared state that InitVars re-reads from the Tables
' collection after each clone, merge or table removal, so the typed property follows the set's
' current contents. The SchemaChanged handler is attached last in both constructors, after the
' table is in place.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Globalization
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema

<Serializable(), _
 ToolboxItem(True), _
 DesignerCategory("code"), _
 DebuggerStepThrough()> _
Partial Public Class CZaiProjectGokeiZandakaWorkData
    Inherits DataSet

    ''' <summary>
    ''' Used by InitClass as the DataSetName, so a freshly built set and one whose loaded schema
    ''' kept this name report the same DataSetName.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiProjectGokeiZandakaWorkData"

    ''' <summary>
    ''' Cached reference to the typed table. It is looked up by name in InitVars and is Nothing
    ''' whenever no table of that name is in Tables.
    ''' </summary>
    Private tableC_ZaiProjectGokeiZandakaWork As C_ZaiProjectGokeiZandakaWorkDataTable

    '** コンストラクタ
    Public Sub New()
        MyBase.New()
        ' The schema is built before the handler is attached below. SchemaChanged reacts only to
        ' removals, so building the table would not have triggered it in any case.
        Me.InitClass()
        ' One handler instance serves both the Tables and Relations collections, so removing
        ' either a table or a relation rebinds the cached field.
        Dim schemaChangedHandler As CollectionChangeEventHandler = New CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    '** コンストラクタ
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim schemaChangedHandler As CollectionChangeEventHandler
        ' Reads the schema string stored under the key "XmlSchema". SerializationInfo.GetValue
        ' throws SerializationException if no entry has that name, so this constructor expects
        ' that entry to be present.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        ' With a stored schema, the tables are rebuilt from it. Without one, the default layout
        ' from InitClass is used and only the data is read afterwards.
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ' The schema is loaded into a scratch DataSet so its tables and settings can be
            ' inspected before anything is added to this instance.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            If (Not (ds.Tables("C_ZaiProjectGokeiZandakaWork")) Is Nothing) Then
                ' The typed table built from the scratch table copies only table-level settings
                ' such as name, prefix and locale. Its columns arrive with the Merge below.
                Me.Tables.Add(New C_ZaiProjectGokeiZandakaWorkDataTable(ds.Tables("C_ZaiProjectGokeiZandakaWork")))
            End If
            ' Set-level settings are copied from the loaded schema before the merge, so
            ' EnforceConstraints and CaseSensitive already hold their loaded values while rows and
            ' constraints come in.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges False and MissingSchemaAction.Add let the merge add any columns,
            ' constraints or tables from the scratch set that this instance lacks. This is what
            ' fills the typed table with its columns.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            ' Run after the merge so the cached table field, and through it the table's own
            ' InitVars, bind to the merged table and its columns.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' DataSet.GetSerializationData loads the row data from the same SerializationInfo. It runs
        ' after the schema exists so the rows have columns to land in.
        Me.GetSerializationData(info, context)
        ' Attached only now, so any collection changes made while the schema was being built never
        ' call SchemaChanged.
        schemaChangedHandler = New CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property C_ZaiProjectGokeiZandakaWork() As C_ZaiProjectGokeiZandakaWorkDataTable
        Get
            ' Returns the cached field rather than searching Tables. It gives Nothing if the
            ' loaded schema or XML had no table of this name, or if the table was removed.
            Return Me.tableC_ZaiProjectGokeiZandakaWork
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' MyBase.Clone creates an instance of this runtime type with the schema copied but no
        ' rows. The cast therefore succeeds.
        Dim cln As CZaiProjectGokeiZandakaWorkData = CType(MyBase.Clone, CZaiProjectGokeiZandakaWorkData)
        ' Without this call the clone's cached field would be unset, or would point at a table
        ' that is not in the clone's Tables.
        cln.InitVars()
        Return cln
    End Function

    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False stops the Tables collection from being persisted as a property of its
        ' own.
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Returning False stops the Relations collection from being persisted as a property of its
        ' own.
        Return False
    End Function

    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        ' Reset clears this instance's tables and relations, so the XML below replaces the current
        ' schema and rows instead of adding to them.
        Me.Reset()
        Dim ds As DataSet = New DataSet()
        ' ReadXml loads both schema and data into the scratch set. It uses an inline schema if
        ' present and otherwise infers one from the elements.
        ds.ReadXml(reader)
        ' If the XML has no table of this name, no typed table is added. Any tables the merge
        ' brings in stay plain DataTables, and InitVars then sets the cached field to Nothing.
        If (Not (ds.Tables("C_ZaiProjectGokeiZandakaWork")) Is Nothing) Then
            Me.Tables.Add(New C_ZaiProjectGokeiZandakaWorkDataTable(ds.Tables("C_ZaiProjectGokeiZandakaWork")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        ' Same merge as in the deserializing constructor. Columns, constraints and rows from the
        ' scratch set are added to this instance, and existing row states are overwritten.
        Me.Merge(ds, False, MissingSchemaAction.Add)
        ' Rebinds the cached field to the table the merge populated, and refreshes the table's own
        ' column references.
        Me.InitVars()
    End Sub

    Protected Overrides Function GetSchemaSerializable() As XmlSchema
        Dim stream As MemoryStream = New MemoryStream()
        ' The schema is written into memory so it can be handed back as an XmlSchema object
        ' instead of text.
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' Writing leaves the stream positioned at its end. Rewinding to 0 lets XmlSchema.Read
        ' parse from the first byte.
        stream.Position = 0
        ' Passing Nothing as the validation handler means schema errors surface as exceptions from
        ' XmlSchema.Read, not as callbacks.
        Return XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    Friend Sub InitVars()
        ' CType throws InvalidCastException if the table with this name is a plain DataTable
        ' rather than the typed class. A missing table yields Nothing, not an exception.
        Me.tableC_ZaiProjectGokeiZandakaWork = CType(Me.Tables("C_ZaiProjectGokeiZandakaWork"), C_ZaiProjectGokeiZandakaWorkDataTable)
        If (Not (Me.tableC_ZaiProjectGokeiZandakaWork) Is Nothing) Then
            ' The table's own InitVars runs only when the table exists. This keeps its column
            ' references in step with the table after a merge or clone.
            Me.tableC_ZaiProjectGokeiZandakaWork.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' The locale is fixed to en-US for a freshly built set, independent of the machine's
        ' culture. A typed table built from a loaded schema copies its locale only when it differs
        ' from its set's locale.
        Me.Locale = New CultureInfo("en-US")
        Me.CaseSensitive = False
        ' Constraints are enforced from the start, so rows added later must satisfy any keys and
        ' constraints defined on the table.
        Me.EnforceConstraints = True
        Me.tableC_ZaiProjectGokeiZandakaWork = New C_ZaiProjectGokeiZandakaWorkDataTable()
        ' The same table object is both cached in the field and added to Tables, so the property
        ' and the collection refer to one instance.
        Me.Tables.Add(Me.tableC_ZaiProjectGokeiZandakaWork)
    End Sub

    Private Function ShouldSerializeC_ZaiProjectGokeiZandakaWork() As Boolean
        ' Returning False keeps the typed table property from being persisted on its own, in the
        ' same way as the Tables collection.
        Return False
    End Function

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As CollectionChangeEventArgs)
        ' Only removals matter, because a removed table or relation can leave the cached field
        ' pointing at something no longer in the set. InitVars repeats the lookup by name and
        ' stores Nothing if the table is gone.
        If (e.Action = CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <DebuggerStepThrough()> _
    Partial Public Class C_ZaiProjectGokeiZandakaWorkDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

#Region " Columns"
#End Region

        '** コンストラクタ
        Friend Sub New()
            ' Creates the table under the fixed name that the set and InitVars look up, then
            ' builds its columns in InitClass.
            MyBase.New("C_ZaiProjectGokeiZandakaWork")
            Call Me.InitClass()
        End Sub

        '** コンストラクタ
        Friend Sub New(ByVal table As DataTable)
            ' Used when rebuilding from a loaded schema. table.DataSet is read below, so the
            ' passed table must belong to a DataSet. Both shown callers pass a table taken from
            ' ds.Tables.
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are copied only when the loaded table overrides
            ' its set's value. Otherwise this table keeps following whatever set it is added to.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name. For example, a table locale of en-US in a set with
            ' ja-JP is copied, while matching names are left alone.
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression have no inherited value from the set,
            ' so they are always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

#Region " Properties"
        ''' <summary>
        ''' Same value as Rows.Count. Browsable False hides it from property grids.
        ''' </summary>
        <Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The Friend column accessors return the cached column fields without a name lookup. Code
        ''' outside this assembly cannot reach them and must use Columns by name.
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

        Friend ReadOnly Property BumonNaibuIDColumn() As DataColumn
            Get
                Return Me.columnBumonNaibuID
            End Get
        End Property

        Friend ReadOnly Property BumonCodeColumn() As DataColumn
            Get
                Return Me.columnBumonCode
            End Get
        End Property

        Friend ReadOnly Property BumonNameColumn() As DataColumn
            Get
                Return Me.columnBumonName
            End Get
        End Property

        Friend ReadOnly Property KamokuKbnColumn() As DataColumn
            Get
                Return Me.columnKamokuKbn
            End Get
        End Property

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

        Friend ReadOnly Property GokeiHyojiNameColumn() As DataColumn
            Get
                Return Me.columnGokeiHyojiName
            End Get
        End Property

        Friend ReadOnly Property YosoKbnColumn() As DataColumn
            Get
                Return Me.columnYosoKbn
            End Get
        End Property

        Friend ReadOnly Property KariKashiKbnColumn() As DataColumn
            Get
                Return Me.columnKariKashiKbn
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

        Friend ReadOnly Property KiKbnColumn() As DataColumn
            Get
                Return Me.columnKiKbn
            End Get
        End Property

        Friend ReadOnly Property KishuZandakaColumn() As DataColumn
            Get
                Return Me.columnKishuZandaka
            End Get
        End Property

        Friend ReadOnly Property HaifuKishuZandakaColumn() As DataColumn
            Get
                Return Me.columnHaifuKishuZandaka
            End Get
        End Property

        ''' <summary>
        ''' From here the columns repeat in 13 numbered sets, 1 through 13. Each set has six
        ''' columns: Karikata and Kashikata HasseiGaku, HasseiGaku, Zandaka, HaifuHasseiGaku and
        ''' HaifuRuikeiGaku.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku1Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku1
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku1Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku1
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku1Column() As DataColumn
            Get
                Return Me.columnHasseiGaku1
            End Get
        End Property

        Friend ReadOnly Property Zandaka1Column() As DataColumn
            Get
                Return Me.columnZandaka1
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku1Column() As DataColumn
            Get
                Return Me.columnHaifuHasseiGaku1
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku1Column() As DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku1
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku2Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku2
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku2Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku2
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku2Column() As DataColumn
            Get
                Return Me.columnHasseiGaku2
            End Get
        End Property

        Friend ReadOnly Property Zandaka2Column() As DataColumn
            Get
                Return Me.columnZandaka2
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku2Column() As DataColumn
            Get
                Return Me.columnHaifuHasseiGaku2
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku2Column() As DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku2
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku3Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku3
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku3Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku3
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku3Column() As DataColumn
            Get
                Return Me.columnHasseiGaku3
            End Get
        End Property

        Friend ReadOnly Property Zandaka3Column() As DataColumn
            Get
                Return Me.columnZandaka3
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku3Column() As DataColumn
            Get
                Return Me.columnHaifuHasseiGaku3
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku3Column() As DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku3
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku4Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku4
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku4Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku4
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku4Column() As DataColumn
            Get
                Return Me.columnHasseiGaku4
            End Get
        End Property

        Friend ReadOnly Property Zandaka4Column() As DataColumn
            Get
                Return Me.columnZandaka4
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku4Column() As DataColumn
            Get
                Return Me.columnHaifuHasseiGaku4
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku4Column() As DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku4
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku5Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku5
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku5Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku5
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku5Column() As DataColumn
            Get
                Return Me.columnHasseiGaku5
            End Get
        End Property

        Friend ReadOnly Property Zandaka5Column() As DataColumn
            Get
                Return Me.columnZandaka5
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku5Column() As DataColumn
            Get
                Return Me.columnHaifuHasseiGaku5
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku5Column() As DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku5
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku6Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku6
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku6Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku6
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku6Column() As DataColumn
            Get
                Return Me.columnHasseiGaku6
            End Get
        End Property

        Friend ReadOnly Property Zandaka6Column() As DataColumn
            Get
                Return Me.columnZandaka6
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku6Column() As DataColumn
            Get
                Return Me.columnHaifuHasseiGaku6
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku6Column() As DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku6
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku7Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku7
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku7Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku7
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku7Column() As DataColumn
            Get
                Return Me.columnHasseiGaku7
            End Get
        End Property

        Friend ReadOnly Property Zandaka7Column() As DataColumn
            Get
                Return Me.columnZandaka7
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku7Column() As DataColumn
            Get
                Return Me.columnHaifuHasseiGaku7
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku7Column() As DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku7
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku8Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku8
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku8Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku8
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku8Column() As DataColumn
            Get
                Return Me.columnHasseiGaku8
            End Get
        End Property

        Friend ReadOnly Property Zandaka8Column() As DataColumn
            Get
                Return Me.columnZandaka8
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku8Column() As DataColumn
            Get
                Return Me.columnHaifuHasseiGaku8
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku8Column() As DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku8
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku9Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku9
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku9Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku9
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku9Column() As DataColumn
            Get
                Return Me.columnHasseiGaku9
            End Get
        End Property

        Friend ReadOnly Property Zandaka9Column() As DataColumn
            Get
                Return Me.columnZandaka9
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku9Column() As DataColumn
            Get
                Return Me.columnHaifuHasseiGaku9
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku9Column() As DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku9
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku10Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku10
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku10Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku10
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku10Column() As DataColumn
            Get
                Return Me.columnHasseiGaku10
            End Get
        End Property

        Friend ReadOnly Property Zandaka10Column() As DataColumn
            Get
                Return Me.columnZandaka10
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku10Column() As DataColumn
            Get
                Return Me.columnHaifuHasseiGaku10
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku10Column() As DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku10
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku11Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku11
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku11Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku11
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku11Column() As DataColumn
            Get
                Return Me.columnHasseiGaku11
            End Get
        End Property

        Friend ReadOnly Property Zandaka11Column() As DataColumn
            Get
                Return Me.columnZandaka11
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku11Column() As DataColumn
            Get
                Return Me.columnHaifuHasseiGaku11
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku11Column() As DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku11
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku12Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku12
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku12Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku12
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku12Column() As DataColumn
            Get
                Return Me.columnHasseiGaku12
            End Get
        End Property

        Friend ReadOnly Property Zandaka12Column() As DataColumn
            Get
                Return Me.columnZandaka12
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku12Column() As DataColumn
            Get
                Return Me.columnHaifuHasseiGaku12
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku12Column() As DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku12
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGaku13Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku13
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku13Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku13
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku13Column() As DataColumn
            Get
                Return Me.columnHasseiGaku13
            End Get
        End Property

        Friend ReadOnly Property Zandaka13Column() As DataColumn
            Get
                Return Me.columnZandaka13
            End Get
        End Property

        Friend ReadOnly Property HaifuHasseiGaku13Column() As DataColumn
            Get
                Return Me.columnHaifuHasseiGaku13
            End Get
        End Property

        Friend ReadOnly Property HaifuRuikeiGaku13Column() As DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku13
            End Get
        End Property

        ''' <summary>
        ''' The columns after the thirteenth set follow no numbering and are not part of the
        ''' repeated pattern.
        ''' </summary>
        Friend ReadOnly Property GyoRenbanColumn() As DataColumn
            Get
                Return Me.columnGyoRenban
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
        ''' Default property, so a table variable can be indexed directly to get a typed row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiProjectGokeiZandakaWorkRow
            Get
                ' The index must lie between 0 and Count minus 1. With three rows, index 3 throws.
                ' The cast throws InvalidCastException if the row at that position is not the
                ' typed row class.
                Return CType(Me.Rows(index), C_ZaiProjectGokeiZandakaWorkRow)
            End Get
        End Property
#End Region

        ''' <summary>
        ''' The four row events use the typed handler delegate, so subscribers get the typed row
        ''' class rather than a plain DataRow.
        ''' </summary>
        Public Event C_ZaiProjectGokeiZandakaWorkRowChanged As C_ZaiProjectGokeiZandakaWorkRowChangeEventHandler
        Public Event C_ZaiProjectGokeiZandakaWorkRowChanging As C_ZaiProjectGokeiZandakaWorkRowChangeEventHandler
        Public Event C_ZaiProjectGokeiZandakaWorkRowDeleted As C_ZaiProjectGokeiZandakaWorkRowChangeEventHandler
        Public Event C_ZaiProjectGokeiZandakaWorkRowDeleting As C_ZaiProjectGokeiZandakaWorkRowChangeEventHandler

        Public Overloads Sub AddC_ZaiProjectGokeiZandakaWorkRow(ByVal row As C_ZaiProjectGokeiZandakaWorkRow)
            ' Rows.Add throws ArgumentException if the row belongs to another table, and
            ' ConstraintException if the row breaks a constraint while EnforceConstraints is True.
            Me.Rows.Add(row)
        End Sub

    End Class

End Class
