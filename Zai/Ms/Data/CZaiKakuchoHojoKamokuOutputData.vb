' Keeps one table of 38 columns (33 strings, three Int32 values and two dates) inside a typed
' DataSet, and gives callers named, typed access to its rows. The DataSet either builds the table
' through InitClass or rebuilds it from a serialized schema or from XML. On the rebuild paths,
' InitVars then binds the cached table field and the table's cached column fields by name. The
' table creates each row as the typed row class through NewRowFromBuilder, and re-raises its row
' events as typed events with the typed event-argument class. For each column the row has an
' Object property, a typed property, and Is...Null and Set...Null methods.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


''' <summary>
''' CZaiKakuchoHojoKamokuOutputのデータセットクラスです。
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategory("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class CZaiKakuchoHojoKamokuOutputData
    Inherits System.Data.DataSet

    '型付データセットID
    Public Const TypeDataSetId As String = "CZaiKakuchoHojoKamokuOutputData"
    '型付データテーブル
    Private tableC_ZaiKakuchoHojoKamokuOutput As C_ZaiKakuchoHojoKamokuOutputDataTable
    ''' <summary>
    ''' The parameterless constructor gives the fixed schema from InitClass with no rows.
    ''' DataSet.Clone also creates its new instance through the parameterless constructor of the
    ''' runtime type. A clone therefore starts out with this table, and the base class then puts a
    ''' copy of the source schema in its place.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        ' InitClass sets the DataSet-level settings and adds the typed table. The table's own
        ' constructor builds all 38 columns and assigns the column fields as it goes, so this path
        ' needs no InitVars call.
        InitClass()

        ' The handlers are attached only after InitClass, so the initial table add never reaches
        ' SchemaChanged.
        AddHandler Me.Tables.CollectionChanged, AddressOf Me.SchemaChanged
        ' InitClass defines no relations, so this handler only reacts to relations a caller adds
        ' or removes later. A removal re-runs InitVars, which re-reads the table field and the
        ' column fields by name.
        AddHandler Me.Relations.CollectionChanged, AddressOf Me.SchemaChanged
    End Sub
    ''' <summary>
    ''' This is the deserialization constructor. The "XmlSchema" entry decides the path: when
    ''' present, the schema is rebuilt from that string and the typed table is re-created from it;
    ''' when absent, the fixed schema from InitClass is used. Either way the schema must exist
    ''' before GetSerializationData loads the rows into it.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' This calls the base parameterless constructor, not the base serialization constructor,
        ' so nothing from info is applied automatically. The schema, the DataSet settings and the
        ' rows are all read by the code below.
        MyBase.New()

        Dim XmlSchema As String
        ' SerializationInfo.GetValue throws SerializationException when no entry has this name. So
        ' the Else branch below is taken when the entry exists but holds Nothing. The CType throws
        ' InvalidCastException if the entry holds something other than a String.
        XmlSchema = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Not XmlSchema Is Nothing) Then

            Dim ds As DataSet
            ' This DataSet only carries the parsed schema to the Merge below. It holds no rows and
            ' is dropped when the constructor ends.
            ds = New DataSet()
            ' ReadXmlSchema reads structure only; no rows come from this string.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(XmlSchema)))

            ' The typed table is created here with no columns, because its copy constructor does
            ' not run InitClass. The columns arrive only through the Merge below, so InitVars can
            ' bind the column fields only after that Merge.
            If (Not ds.Tables("C_ZaiKakuchoHojoKamokuOutput") Is Nothing) Then _
                Me.Tables.Add(New C_ZaiKakuchoHojoKamokuOutputDataTable(ds.Tables("C_ZaiKakuchoHojoKamokuOutput")))

            ' These settings follow the serialized schema, not the values InitClass would set, so
            ' Locale or CaseSensitive may differ from en-US and False here.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied before the Merge and before GetSerializationData. The
            ' rows are therefore loaded under the serialized setting, not the True that InitClass
            ' would give.
            Me.EnforceConstraints = ds.EnforceConstraints

            ' MissingSchemaAction.Add lets the Merge create every table and column this DataSet
            ' still lacks. With preserveChanges False, incoming values replace any that are
            ' already present.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This re-reads the table and each column by name. A table or column absent from the
            ' incoming schema leaves its cached field Nothing, and the matching accessor then
            ' fails instead of returning a value.
            InitVars()
        Else
            ' On this path the table and its 38 columns come from InitClass, so the rows that
            ' GetSerializationData reads next have to match those column names and types.
            InitClass()
        End If

        ' This loads the serialized rows into the schema built above, so it has to stay after both
        ' branches.
        GetSerializationData(info, context)

        ' As in the parameterless constructor, the handlers come last so the schema build above is
        ' not seen by SchemaChanged.
        AddHandler Me.Tables.CollectionChanged, AddressOf Me.SchemaChanged
        AddHandler Me.Relations.CollectionChanged, AddressOf Me.SchemaChanged
    End Sub
    ''' <summary>
    ''' C_ZaiKakuchoHojoKamokuOutputテーブルの登録を行うオブジェクトを設定します。
    ''' </summary>
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property C_ZaiKakuchoHojoKamokuOutput() As C_ZaiKakuchoHojoKamokuOutputDataTable
        Get
            ' This can return Nothing after deserialization or XML reading without this table, or
            ' after the table is removed from Tables.
            Return Me.tableC_ZaiKakuchoHojoKamokuOutput
        End Get
    End Property

    ''' <summary>
    ''' The override keeps the DataSet return type, so callers cast the result back to this class to
    ''' reach the typed table property.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As CZaiKakuchoHojoKamokuOutputData
        ' The cast holds because the base Clone creates its instance from the runtime type of Me.
        ' Only the schema is copied into the clone, not the rows; use Copy when the data is needed
        ' as well.
        cln = CType(MyBase.Clone, CZaiKakuchoHojoKamokuOutputData)
        ' MyBase.Clone builds a new instance of this class and copies the schema into it, which
        ' can replace the table the constructor created. InitVars re-reads the table by name so
        ' the clone's cached field points at the table the clone actually holds.
        cln.InitVars()
        Return cln
    End Function
    ''' <summary>
    ''' Returning False keeps the designer from writing Tables and Relations into generated code;
    ''' the schema comes from InitClass instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' InitClass creates no relations, so the designer has nothing to write here either, and
    ''' relations added at run time are not written into generated code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' DataSet calls this when it is read through XmlSerializer as an IXmlSerializable, for example
    ''' as a web service parameter or result. Both the schema and the data of this DataSet are
    ''' replaced by what the reader holds.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        ' Reset drops every existing table and relation, so the reader's content replaces the
        ' current schema rather than being added to it.
        Me.Reset()
        Dim ds As DataSet
        ' The document is first read into this separate DataSet. If it carries no inline schema,
        ' ReadXml infers one in which every column is a String. The typed table created below can
        ' then end up with String columns where InitClass would give Int32 or DateTime.
        ds = New DataSet
        ' ReadXml also reads an inline schema, so the column types come from the XML and not from
        ' InitClass.
        ds.ReadXml(reader)
        ' Only a table named C_ZaiKakuchoHojoKamokuOutput is wrapped in the typed class. When the
        ' XML has no such table, no typed table is added, and after InitVars the
        ' C_ZaiKakuchoHojoKamokuOutput property returns Nothing.
        If (Not ds.Tables("C_ZaiKakuchoHojoKamokuOutput") Is Nothing) Then _
            Me.Tables.Add(New C_ZaiKakuchoHojoKamokuOutputDataTable(ds.Tables("C_ZaiKakuchoHojoKamokuOutput")))

        ' As on deserialization, the DataSet settings come from the XML, so they need not match
        ' InitClass.
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints

        ' In the deserialization constructor the rows arrive later through GetSerializationData.
        ' Here ReadXml has already put the rows into ds, so this Merge brings in both the columns
        ' and the data. With MissingSchemaAction.Add, every other table in the XML is added to
        ' this DataSet as a plain DataTable.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        ' This must follow the Merge, because before it the typed table has no columns to bind.
        InitVars()
    End Sub

    ''' <summary>
    ''' IXmlSerializable.GetSchema on a typed DataSet returns this schema. It is written from the
    ''' current Tables, so after ReadXmlSerializable or deserialization it describes the incoming
    ''' schema, not the one InitClass builds.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        ' WriteXmlSchema covers every table in Tables, so a table added by a caller or by a merge
        ' also appears in the returned schema.
        Dim stream As New System.IO.MemoryStream()
        ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8.
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream at its end. Without rewinding to 0 the reader would find no
        ' content and XmlSchema.Read would fail.
        stream.Position = 0
        ' The second argument is the validation callback. With Nothing, an error in the written
        ' schema is raised as XmlSchemaException instead of being reported to a handler.
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' This binds the cached table field by name and then the table's column fields. It runs after
    ''' every step that may replace the table: deserialization, ReadXmlSerializable, Clone and
    ''' removal from Tables.
    ''' </summary>
    Friend Sub InitVars()
        ' Tables(name) returns Nothing when no table has that name, and CType passes Nothing
        ' through. A table of that name that is a plain DataTable rather than the typed class, for
        ' example one a caller added, makes this CType throw InvalidCastException.
        Me.tableC_ZaiKakuchoHojoKamokuOutput = CType(Me.Tables("C_ZaiKakuchoHojoKamokuOutput"), C_ZaiKakuchoHojoKamokuOutputDataTable)
        If (Not Me.tableC_ZaiKakuchoHojoKamokuOutput Is Nothing) Then
            ' Rebinding the columns matters after a Merge has filled a table built by the copy
            ' constructor. That table has no columns, and so no bound column fields, until this
            ' call.
            Me.tableC_ZaiKakuchoHojoKamokuOutput.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' The DataSet settings are assigned before the table is added. The new table sets none of
    ''' these itself, so it takes its Locale, CaseSensitive and Namespace from this DataSet.
    ''' </summary>
    Private Sub InitClass()
        ' The constant becomes the DataSet name, which is also the root element name when the
        ' DataSet is written as XML.
        Me.DataSetName = Me.TypeDataSetId
        Me.Prefix = ""
        ' The culture is fixed to en-US, so string comparison and sorting in this DataSet do not
        ' depend on the culture of the running thread.
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        ' Filters, sorts and Select on string columns compare without regard to case.
        Me.CaseSensitive = False
        ' Neither this method nor the table's InitClass defines a constraint: there is no primary
        ' key, no unique column and no relation. With EnforceConstraints True, the only checks
        ' come from constraints added later or brought in by a merged schema.
        Me.EnforceConstraints = True

        Me.tableC_ZaiKakuchoHojoKamokuOutput = New C_ZaiKakuchoHojoKamokuOutputDataTable
        Me.Tables.Add(Me.tableC_ZaiKakuchoHojoKamokuOutput)
    End Sub

    ''' <summary>
    ''' This keeps the designer from serializing the typed table property, for the same reason as
    ''' Tables.
    ''' </summary>
    Private Function ShouldSerializeC_ZaiKakuchoHojoKamokuOutput() As Boolean
        ' The designer finds this method by reflection, from the ShouldSerialize prefix plus the
        ' property name. That is why it takes effect although it is Private and nothing in this
        ' class calls it.
        Return False
    End Function

    ''' <summary>
    ''' Only removals are handled. When the typed table is removed from Tables, InitVars sets the
    ''' cached field to Nothing, so the C_ZaiKakuchoHojoKamokuOutput property stops returning a
    ''' table this DataSet no longer holds. Additions are not re-bound here.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Only Remove passes this test. Add, and Refresh, the action DataTableCollection raises
        ' when Tables is cleared, leave the cached field as it was until InitVars next runs, as it
        ' does at the end of ReadXmlSerializable.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            InitVars()
        End If
    End Sub


    ''' <summary>
    ''' C_ZaiKakuchoHojoKamokuOutputテーブルクラスを表します。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiKakuchoHojoKamokuOutputDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each of these fields caches one column object. The table's InitClass sets them when it
        ''' creates the columns, and InitVars sets them again by name after a Merge or a Clone. In a
        ''' table built by the copy constructor they stay Nothing until one of those runs.
        ''' </summary>
        Private columnChohyoKbn As System.Data.DataColumn
        Private columnChohyoID As System.Data.DataColumn
        Private columnKamokuNaibuID As System.Data.DataColumn
        Private columnHojoNaibuID As System.Data.DataColumn
        Private columnKamokuCode As System.Data.DataColumn
        Private columnKamokuName As System.Data.DataColumn
        Private columnHojoCode As System.Data.DataColumn
        Private columnHojoName As System.Data.DataColumn
        Private columnYochokinKinyuKikanName As System.Data.DataColumn
        Private columnYochokinShitenName As System.Data.DataColumn
        Private columnYochokinKind As System.Data.DataColumn
        Private columnYochokinKozaCode As System.Data.DataColumn
        Private columnYochokinTekiyo As System.Data.DataColumn
        Private columnUketoriTegataBankName As System.Data.DataColumn
        Private columnUketoriTegataShitenName As System.Data.DataColumn
        Private columnUrikakekinAitesakiAddress As System.Data.DataColumn
        Private columnUrikakekinTekiyo As System.Data.DataColumn
        Private columnKaribaraikinAitesakiAddress As System.Data.DataColumn
        Private columnKaribaraikinKankei As System.Data.DataColumn
        Private columnKashitsukekinKankei As System.Data.DataColumn
        Private columnKashitsukekinAddress As System.Data.DataColumn
        Private columnTanaoroshiTekiyo As System.Data.DataColumn
        Private columnYukashokenKbn As System.Data.DataColumn
        Private columnYukashokenTekiyo As System.Data.DataColumn
        Private columnShiharaiTegataBankName As System.Data.DataColumn
        Private columnShiharaiTegataShitenName As System.Data.DataColumn
        Private columnKaikakekinAitesakiAddress As System.Data.DataColumn
        Private columnKaikakekinTekiyo As System.Data.DataColumn
        Private columnKariukekinAitesakiAddress As System.Data.DataColumn
        Private columnKariukekinKankei As System.Data.DataColumn
        Private columnKariirekinKankei As System.Data.DataColumn
        Private columnKariirekinAddress As System.Data.DataColumn
        Private columnChidaiYachinBukkenAddress As System.Data.DataColumn
        Private columnChidaiYachinKashinushiName As System.Data.DataColumn
        Private columnChidaiYachinKashinushiAddress As System.Data.DataColumn
        ''' <summary>
        ''' This and the next field are the only ones whose typed row properties read through CDate
        ''' instead of NullReplace.
        ''' </summary>
        Private columnChidaiYachinFromTaishoKikan As System.Data.DataColumn
        Private columnChidaiYachinToTaishoKikan As System.Data.DataColumn
        Private columnChidaiYachinTekiyo As System.Data.DataColumn

        ''' <summary>
        ''' This builds the fixed 38-column schema and is used by the DataSet's InitClass and by
        ''' CreateInstance.
        ''' </summary>
        Friend Sub New()
            ' The table name is the key the DataSet uses to find this table in InitVars, in the
            ' deserialization constructor and in ReadXmlSerializable. If it is changed here
            ' without changing those string literals, the typed property is Nothing after any of
            ' them runs.
            MyBase.New("C_ZaiKakuchoHojoKamokuOutput")
            ' InitClass adds the columns and sets the column fields together, so a table built
            ' here needs no InitVars.
            Me.InitClass()
        End Sub
        ''' <summary>
        ''' This copy constructor wraps a table read from XML or from a serialized schema. Only
        ''' table-level settings are copied; columns and rows are not. The source table must belong
        ''' to a DataSet, because its DataSet is read here.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' The name comes from the source table, which the callers pick by the literal table
            ' name, so the new table carries the name that InitVars looks for.
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are set only when they differ from the source
            ' DataSet's own values. Setting one explicitly stops the table from following its
            ' DataSet, so copying only the differing ones keeps the rest inherited from the
            ' DataSet this table joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then _
                Me.CaseSensitive = table.CaseSensitive
            ' Cultures are compared by their names through ToString.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then _
                Me.Locale = table.Locale
            ' Namespace is compared as a string. A namespace equal to the DataSet's is left unset,
            ' so a later change to this DataSet's Namespace still reaches the table.
            If (table.Namespace <> table.DataSet.Namespace) Then _
                Me.Namespace = table.Namespace
            ' Prefix, MinimumCapacity and DisplayExpression are not inherited from the DataSet, so
            ' they are copied as they stand, without a comparison.
            Me.Prefix = table.Prefix
            ' MinimumCapacity only presizes the table's internal storage. It does not limit the
            ' number of rows.
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' 登録件数を取得します。
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges removes them.
                ' Reading a field of such a row throws DeletedRowInaccessibleException.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The column objects are exposed only within this assembly; the row class uses them to
        ''' find column names.
        ''' </summary>
        Friend ReadOnly Property ChohyoKbnColumn() As DataColumn
            Get
                ' These properties return the cached field directly, without a lookup. They
                ' reflect the last InitClass or InitVars run, not the current Columns collection,
                ' so a column removed from Columns afterwards is still returned here.
                Return Me.columnChohyoKbn
            End Get
        End Property

        Friend ReadOnly Property ChohyoIDColumn() As DataColumn
            Get
                Return Me.columnChohyoID
            End Get
        End Property

        Friend ReadOnly Property KamokuNaibuIDColumn() As DataColumn
            Get
                Return Me.columnKamokuNaibuID
            End Get
        End Property

        Friend ReadOnly Property HojoNaibuIDColumn() As DataColumn
            Get
                Return Me.columnHojoNaibuID
            End Get
        End Property

        Friend ReadOnly Property KamokuCodeColumn() As DataColumn
            Get
                Return Me.columnKamokuCode
            End Get
        End Property

        Friend ReadOnly Property KamokuNameColumn() As DataColumn
            Get
                Return Me.columnKamokuName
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

        Friend ReadOnly Property YochokinKinyuKikanNameColumn() As DataColumn
            Get
                Return Me.columnYochokinKinyuKikanName
            End Get
        End Property

        Friend ReadOnly Property YochokinShitenNameColumn() As DataColumn
            Get
                Return Me.columnYochokinShitenName
            End Get
        End Property

        Friend ReadOnly Property YochokinKindColumn() As DataColumn
            Get
                Return Me.columnYochokinKind
            End Get
        End Property

        Friend ReadOnly Property YochokinKozaCodeColumn() As DataColumn
            Get
                Return Me.columnYochokinKozaCode
            End Get
        End Property

        Friend ReadOnly Property YochokinTekiyoColumn() As DataColumn
            Get
                Return Me.columnYochokinTekiyo
            End Get
        End Property

        Friend ReadOnly Property UketoriTegataBankNameColumn() As DataColumn
            Get
                Return Me.columnUketoriTegataBankName
            End Get
        End Property

        Friend ReadOnly Property UketoriTegataShitenNameColumn() As DataColumn
            Get
                Return Me.columnUketoriTegataShitenName
            End Get
        End Property

        Friend ReadOnly Property UrikakekinAitesakiAddressColumn() As DataColumn
            Get
                Return Me.columnUrikakekinAitesakiAddress
            End Get
        End Property

        Friend ReadOnly Property UrikakekinTekiyoColumn() As DataColumn
            Get
                Return Me.columnUrikakekinTekiyo
            End Get
        End Property

        Friend ReadOnly Property KaribaraikinAitesakiAddressColumn() As DataColumn
            Get
                Return Me.columnKaribaraikinAitesakiAddress
            End Get
        End Property

        Friend ReadOnly Property KaribaraikinKankeiColumn() As DataColumn
            Get
                Return Me.columnKaribaraikinKankei
            End Get
        End Property

        Friend ReadOnly Property KashitsukekinKankeiColumn() As DataColumn
            Get
                Return Me.columnKashitsukekinKankei
            End Get
        End Property

        Friend ReadOnly Property KashitsukekinAddressColumn() As DataColumn
            Get
                Return Me.columnKashitsukekinAddress
            End Get
        End Property

        Friend ReadOnly Property TanaoroshiTekiyoColumn() As DataColumn
            Get
                Return Me.columnTanaoroshiTekiyo
            End Get
        End Property

        Friend ReadOnly Property YukashokenKbnColumn() As DataColumn
            Get
                Return Me.columnYukashokenKbn
            End Get
        End Property

        Friend ReadOnly Property YukashokenTekiyoColumn() As DataColumn
            Get
                Return Me.columnYukashokenTekiyo
            End Get
        End Property

        Friend ReadOnly Property ShiharaiTegataBankNameColumn() As DataColumn
            Get
                Return Me.columnShiharaiTegataBankName
            End Get
        End Property

        Friend ReadOnly Property ShiharaiTegataShitenNameColumn() As DataColumn
            Get
                Return Me.columnShiharaiTegataShitenName
            End Get
        End Property

        Friend ReadOnly Property KaikakekinAitesakiAddressColumn() As DataColumn
            Get
                Return Me.columnKaikakekinAitesakiAddress
            End Get
        End Property

        Friend ReadOnly Property KaikakekinTekiyoColumn() As DataColumn
            Get
                Return Me.columnKaikakekinTekiyo
            End Get
        End Property

        Friend ReadOnly Property KariukekinAitesakiAddressColumn() As DataColumn
            Get
                Return Me.columnKariukekinAitesakiAddress
            End Get
        End Property

        Friend ReadOnly Property KariukekinKankeiColumn() As DataColumn
            Get
                Return Me.columnKariukekinKankei
            End Get
        End Property

        Friend ReadOnly Property KariirekinKankeiColumn() As DataColumn
            Get
                Return Me.columnKariirekinKankei
            End Get
        End Property

        Friend ReadOnly Property KariirekinAddressColumn() As DataColumn
            Get
                Return Me.columnKariirekinAddress
            End Get
        End Property

        Friend ReadOnly Property ChidaiYachinBukkenAddressColumn() As DataColumn
            Get
                Return Me.columnChidaiYachinBukkenAddress
            End Get
        End Property

        Friend ReadOnly Property ChidaiYachinKashinushiNameColumn() As DataColumn
            Get
                Return Me.columnChidaiYachinKashinushiName
            End Get
        End Property

        Friend ReadOnly Property ChidaiYachinKashinushiAddressColumn() As DataColumn
            Get
                Return Me.columnChidaiYachinKashinushiAddress
            End Get
        End Property

        Friend ReadOnly Property ChidaiYachinFromTaishoKikanColumn() As DataColumn
            Get
                Return Me.columnChidaiYachinFromTaishoKikan
            End Get
        End Property

        Friend ReadOnly Property ChidaiYachinToTaishoKikanColumn() As DataColumn
            Get
                Return Me.columnChidaiYachinToTaishoKikan
            End Get
        End Property

        Friend ReadOnly Property ChidaiYachinTekiyoColumn() As DataColumn
            Get
                Return Me.columnChidaiYachinTekiyo
            End Get
        End Property

        ''' <summary>
        ''' 指定されたインデックスに該当するC_ZaiKakuchoHojoKamokuOutputRowオブジェクトを
        ''' C_ZaiKakuchoHojoKamokuOutputRowコレクションから取得します。
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiKakuchoHojoKamokuOutputRow
            Get
                ' The index is zero-based over Rows and counts Deleted rows too. An index outside
                ' 0 to Count - 1 throws IndexOutOfRangeException.
                Return CType(Me.Rows(index), C_ZaiKakuchoHojoKamokuOutputRow)
            End Get
        End Property

        ''' <summary>
        ''' C_ZaiKakuchoHojoKamokuOutputRowChangedイベント受信時に発生します。
        ''' </summary>
        Public Event C_ZaiKakuchoHojoKamokuOutputRowChanged As C_ZaiKakuchoHojoKamokuOutputRowChangeEventHandler
        ''' <summary>
        ''' C_ZaiKakuchoHojoKamokuOutputRowChanging受信時に発生します。
        ''' </summary>
        Public Event C_ZaiKakuchoHojoKamokuOutputRowChanging As C_ZaiKakuchoHojoKamokuOutputRowChangeEventHandler
        ''' <summary>
        ''' C_ZaiKakuchoHojoKamokuOutputRowDeleted受信時に発生します。
        ''' </summary>
        Public Event C_ZaiKakuchoHojoKamokuOutputRowDeleted As C_ZaiKakuchoHojoKamokuOutputRowChangeEventHandler
        ''' <summary>
        ''' C_ZaiKakuchoHojoKamokuOutputRowDeleting受信時に発生します。
        ''' </summary>
        Public Event C_ZaiKakuchoHojoKamokuOutputRowDeleting As C_ZaiKakuchoHojoKamokuOutputRowChangeEventHandler

        ''' <summary>
        ''' C_ZaiKakuchoHojoKamokuOutputRowオブジェクトをテーブルへ追加します。
        ''' </summary>
        Public Overloads Sub AddC_ZaiKakuchoHojoKamokuOutputRow(ByVal row As C_ZaiKakuchoHojoKamokuOutputRow)
            ' The row must come from NewC_ZaiKakuchoHojoKamokuOutputRow of this table. Rows.Add
            ' rejects, with an exception, a row already in a table or created by another table.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' C_ZaiKakuchoHojoKamokuOutputRowオブジェクトをテーブルへ追加します。
        ''' </summary>
        Public Overloads Function AddC_ZaiKakuchoHojoKamokuOutputRow( _
            ByVal ChohyoKbn As String, _
            ByVal ChohyoID As Integer, _
            ByVal KamokuNaibuID As Integer, _
            ByVal HojoNaibuID As Integer, _
            ByVal KamokuCode As String, _
            ByVal KamokuName As String, _
            ByVal HojoCode As String, _
            ByVal HojoName As String, _
            ByVal YochokinKinyuKikanName As String, _
            ByVal YochokinShitenName As String, _
            ByVal YochokinKind As String, _
            ByVal YochokinKozaCode As String, _
            ByVal YochokinTekiyo As String, _
            ByVal UketoriTegataBankName As String, _
            ByVal UketoriTegataShitenName As String, _
            ByVal UrikakekinAitesakiAddress As String, _
            ByVal UrikakekinTekiyo As String, _
            ByVal KaribaraikinAitesakiAddress As String, _
            ByVal KaribaraikinKankei As String, _
            ByVal KashitsukekinKankei As String, _
            ByVal KashitsukekinAddress As String, _
            ByVal TanaoroshiTekiyo As String, _
            ByVal YukashokenKbn As String, _
            ByVal YukashokenTekiyo As String, _
            ByVal ShiharaiTegataBankName As String, _
            ByVal ShiharaiTegataShitenName As String, _
            ByVal KaikakekinAitesakiAddress As String, _
            ByVal KaikakekinTekiyo As String, _
            ByVal KariukekinAitesakiAddress As String, _
            ByVal KariukekinKankei As String, _
            ByVal KariirekinKankei As String, _
            ByVal KariirekinAddress As String, _
            ByVal ChidaiYachinBukkenAddress As String, _
            ByVal ChidaiYachinKashinushiName As String, _
            ByVal ChidaiYachinKashinushiAddress As String, _
            ByVal ChidaiYachinFromTaishoKikan As Date, _
            ByVal ChidaiYachinToTaishoKikan As Date, _
            ByVal ChidaiYachinTekiyo As String) _
            As C_ZaiKakuchoHojoKamokuOutputRow

            ' The row is filled completely while it is still detached and is added only then, so
            ' the Add events see every value at once.
            Dim rowC_ZaiKakuchoHojoKamokuOutputRow As C_ZaiKakuchoHojoKamokuOutputRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row cannot fail.
            ' This overload takes Integer and Date parameters rather than Object, so a row added
            ' through it cannot hold DBNull in those five columns. Use the Set...Null methods
            ' afterwards to clear them.
            rowC_ZaiKakuchoHojoKamokuOutputRow = CType(Me.NewRow, C_ZaiKakuchoHojoKamokuOutputRow)

            ' Values are assigned by position, so this list must follow the column order in
            ' InitClass exactly. A swapped pair lands in the wrong column, or fails type
            ' conversion when ItemArray is set and the row is not added.
            rowC_ZaiKakuchoHojoKamokuOutputRow.ItemArray = New Object() { _
                                                    ChohyoKbn, _
                                                    ChohyoID, _
                                                    KamokuNaibuID, _
                                                    HojoNaibuID, _
                                                    KamokuCode, _
                                                    KamokuName, _
                                                    HojoCode, _
                                                    HojoName, _
                                                    YochokinKinyuKikanName, _
                                                    YochokinShitenName, _
                                                    YochokinKind, _
                                                    YochokinKozaCode, _
                                                    YochokinTekiyo, _
                                                    UketoriTegataBankName, _
                                                    UketoriTegataShitenName, _
                                                    UrikakekinAitesakiAddress, _
                                                    UrikakekinTekiyo, _
                                                    KaribaraikinAitesakiAddress, _
                                                    KaribaraikinKankei, _
                                                    KashitsukekinKankei, _
                                                    KashitsukekinAddress, _
                                                    TanaoroshiTekiyo, _
                                                    YukashokenKbn, _
                                                    YukashokenTekiyo, _
                                                    ShiharaiTegataBankName, _
                                                    ShiharaiTegataShitenName, _
                                                    KaikakekinAitesakiAddress, _
                                                    KaikakekinTekiyo, _
                                                    KariukekinAitesakiAddress, _
                                                    KariukekinKankei, _
                                                    KariirekinKankei, _
                                                    KariirekinAddress, _
                                                    ChidaiYachinBukkenAddress, _
                                                    ChidaiYachinKashinushiName, _
                                                    ChidaiYachinKashinushiAddress, _
                                                    ChidaiYachinFromTaishoKikan, _
                                                    ChidaiYachinToTaishoKikan, _
                                                    ChidaiYachinTekiyo}
            ' The row joins the table only at this Add. RowChanging and RowChanged fire here with
            ' action Add.
            Me.Rows.Add(rowC_ZaiKakuchoHojoKamokuOutputRow)

            ' The returned row is the one now in Rows. Later writes through its properties change
            ' the table's data and raise the table's change events.
            Return rowC_ZaiKakuchoHojoKamokuOutputRow
        End Function

        ''' <summary>
        ''' テーブルの全てのC_ZaiKakuchoHojoKamokuOutputRowオブジェクトを反復処理する列挙子を取得します。
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' This enumerates Rows in order, Deleted rows included. Adding or removing rows during
            ' the loop makes the enumerator throw on its next step.
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The result has the same 38 columns and table settings but no rows; Copy brings the rows
        ''' as well.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As C_ZaiKakuchoHojoKamokuOutputDataTable
            cln = CType(MyBase.Clone, C_ZaiKakuchoHojoKamokuOutputDataTable)
            ' MyBase.Clone creates the new table through CreateInstance and copies the columns
            ' into it. InitVars then binds the cached column fields to the clone's own columns,
            ' since otherwise they could refer to columns the clone does not hold.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Clone and Copy create the new table through this override. Returning the typed class is
        ''' what lets the CType in Clone succeed, and it keeps the rows of a copied table typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            ' A class derived from this table would still get a
            ' C_ZaiKakuchoHojoKamokuOutputDataTable from Clone, not an instance of itself, unless
            ' it overrides CreateInstance too.
            Return New C_ZaiKakuchoHojoKamokuOutputDataTable
        End Function

        ''' <summary>
        ''' Column fields are bound by exact name from InitClass. A column missing from the current
        ''' schema leaves its field Nothing, and every row accessor for that column then fails when
        ''' it reads ColumnName.
        ''' </summary>
        Friend Sub InitVars()
            ' DataColumnCollection returns Nothing for a name it does not hold instead of
            ' throwing. An absent column therefore leaves only its own field Nothing, and the
            ' other fields are still bound.
            Me.columnChohyoKbn = Me.Columns("ChohyoKbn")
            Me.columnChohyoID = Me.Columns("ChohyoID")
            Me.columnKamokuNaibuID = Me.Columns("KamokuNaibuID")
            Me.columnHojoNaibuID = Me.Columns("HojoNaibuID")
            Me.columnKamokuCode = Me.Columns("KamokuCode")
            Me.columnKamokuName = Me.Columns("KamokuName")
            Me.columnHojoCode = Me.Columns("HojoCode")
            Me.columnHojoName = Me.Columns("HojoName")
            Me.columnYochokinKinyuKikanName = Me.Columns("YochokinKinyuKikanName")
            Me.columnYochokinShitenName = Me.Columns("YochokinShitenName")
            Me.columnYochokinKind = Me.Columns("YochokinKind")
            Me.columnYochokinKozaCode = Me.Columns("YochokinKozaCode")
            Me.columnYochokinTekiyo = Me.Columns("YochokinTekiyo")
            Me.columnUketoriTegataBankName = Me.Columns("UketoriTegataBankName")
            Me.columnUketoriTegataShitenName = Me.Columns("UketoriTegataShitenName")
            Me.columnUrikakekinAitesakiAddress = Me.Columns("UrikakekinAitesakiAddress")
            Me.columnUrikakekinTekiyo = Me.Columns("UrikakekinTekiyo")
            Me.columnKaribaraikinAitesakiAddress = Me.Columns("KaribaraikinAitesakiAddress")
            Me.columnKaribaraikinKankei = Me.Columns("KaribaraikinKankei")
            Me.columnKashitsukekinKankei = Me.Columns("KashitsukekinKankei")
            Me.columnKashitsukekinAddress = Me.Columns("KashitsukekinAddress")
            Me.columnTanaoroshiTekiyo = Me.Columns("TanaoroshiTekiyo")
            Me.columnYukashokenKbn = Me.Columns("YukashokenKbn")
            Me.columnYukashokenTekiyo = Me.Columns("YukashokenTekiyo")
            Me.columnShiharaiTegataBankName = Me.Columns("ShiharaiTegataBankName")
            Me.columnShiharaiTegataShitenName = Me.Columns("ShiharaiTegataShitenName")
            Me.columnKaikakekinAitesakiAddress = Me.Columns("KaikakekinAitesakiAddress")
            Me.columnKaikakekinTekiyo = Me.Columns("KaikakekinTekiyo")
            Me.columnKariukekinAitesakiAddress = Me.Columns("KariukekinAitesakiAddress")
            Me.columnKariukekinKankei = Me.Columns("KariukekinKankei")
            Me.columnKariirekinKankei = Me.Columns("KariirekinKankei")
            Me.columnKariirekinAddress = Me.Columns("KariirekinAddress")
            Me.columnChidaiYachinBukkenAddress = Me.Columns("ChidaiYachinBukkenAddress")
            Me.columnChidaiYachinKashinushiName = Me.Columns("ChidaiYachinKashinushiName")
            Me.columnChidaiYachinKashinushiAddress = Me.Columns("ChidaiYachinKashinushiAddress")
            Me.columnChidaiYachinFromTaishoKikan = Me.Columns("ChidaiYachinFromTaishoKikan")
            Me.columnChidaiYachinToTaishoKikan = Me.Columns("ChidaiYachinToTaishoKikan")
            Me.columnChidaiYachinTekiyo = Me.Columns("ChidaiYachinTekiyo")
        End Sub

        ''' <summary>
        ''' The column order here defines the positions used by the ItemArray in
        ''' AddC_ZaiKakuchoHojoKamokuOutputRow. Adding, removing or reordering a column here needs
        ''' the same change there. Every column allows DBNull and has no default value, so a row
        ''' from NewRow starts with every field null. MappingType.Element writes each value as a
        ''' child element in XML.
        ''' </summary>
        Private Sub InitClass()
            ' The third argument is the column expression; Nothing makes an ordinary stored column
            ' rather than a computed one. The name given here is the key that InitVars, every row
            ' accessor and incoming XML elements are matched on.
            Me.columnChohyoKbn = New System.Data.DataColumn("ChohyoKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Columns.Add gives each column the next ordinal, so this column is at position 0 of
            ' ItemArray and the last one added, ChidaiYachinTekiyo, is at position 37.
            Me.Columns.Add(Me.columnChohyoKbn)
            ' An Int32 column converts what is assigned to it. For example, the string "12" stored
            ' through NChohyoID becomes 12. A value that does not convert makes the write throw
            ' ArgumentException.
            Me.columnChohyoID = New System.Data.DataColumn("ChohyoID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnChohyoID)
            Me.columnKamokuNaibuID = New System.Data.DataColumn("KamokuNaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKamokuNaibuID)
            Me.columnHojoNaibuID = New System.Data.DataColumn("HojoNaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHojoNaibuID)
            ' No String column sets MaxLength, so the table stores strings of any length.
            Me.columnKamokuCode = New System.Data.DataColumn("KamokuCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKamokuCode)
            Me.columnKamokuName = New System.Data.DataColumn("KamokuName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKamokuName)
            Me.columnHojoCode = New System.Data.DataColumn("HojoCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHojoCode)
            Me.columnHojoName = New System.Data.DataColumn("HojoName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHojoName)
            Me.columnYochokinKinyuKikanName = New System.Data.DataColumn("YochokinKinyuKikanName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnYochokinKinyuKikanName)
            Me.columnYochokinShitenName = New System.Data.DataColumn("YochokinShitenName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnYochokinShitenName)
            Me.columnYochokinKind = New System.Data.DataColumn("YochokinKind", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnYochokinKind)
            Me.columnYochokinKozaCode = New System.Data.DataColumn("YochokinKozaCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnYochokinKozaCode)
            Me.columnYochokinTekiyo = New System.Data.DataColumn("YochokinTekiyo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnYochokinTekiyo)
            Me.columnUketoriTegataBankName = New System.Data.DataColumn("UketoriTegataBankName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUketoriTegataBankName)
            Me.columnUketoriTegataShitenName = New System.Data.DataColumn("UketoriTegataShitenName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUketoriTegataShitenName)
            Me.columnUrikakekinAitesakiAddress = New System.Data.DataColumn("UrikakekinAitesakiAddress", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUrikakekinAitesakiAddress)
            Me.columnUrikakekinTekiyo = New System.Data.DataColumn("UrikakekinTekiyo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUrikakekinTekiyo)
            Me.columnKaribaraikinAitesakiAddress = New System.Data.DataColumn("KaribaraikinAitesakiAddress", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaribaraikinAitesakiAddress)
            Me.columnKaribaraikinKankei = New System.Data.DataColumn("KaribaraikinKankei", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaribaraikinKankei)
            Me.columnKashitsukekinKankei = New System.Data.DataColumn("KashitsukekinKankei", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKashitsukekinKankei)
            Me.columnKashitsukekinAddress = New System.Data.DataColumn("KashitsukekinAddress", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKashitsukekinAddress)
            Me.columnTanaoroshiTekiyo = New System.Data.DataColumn("TanaoroshiTekiyo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTanaoroshiTekiyo)
            Me.columnYukashokenKbn = New System.Data.DataColumn("YukashokenKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnYukashokenKbn)
            Me.columnYukashokenTekiyo = New System.Data.DataColumn("YukashokenTekiyo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnYukashokenTekiyo)
            Me.columnShiharaiTegataBankName = New System.Data.DataColumn("ShiharaiTegataBankName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnShiharaiTegataBankName)
            Me.columnShiharaiTegataShitenName = New System.Data.DataColumn("ShiharaiTegataShitenName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnShiharaiTegataShitenName)
            Me.columnKaikakekinAitesakiAddress = New System.Data.DataColumn("KaikakekinAitesakiAddress", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaikakekinAitesakiAddress)
            Me.columnKaikakekinTekiyo = New System.Data.DataColumn("KaikakekinTekiyo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaikakekinTekiyo)
            Me.columnKariukekinAitesakiAddress = New System.Data.DataColumn("KariukekinAitesakiAddress", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKariukekinAitesakiAddress)
            Me.columnKariukekinKankei = New System.Data.DataColumn("KariukekinKankei", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKariukekinKankei)
            Me.columnKariirekinKankei = New System.Data.DataColumn("KariirekinKankei", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKariirekinKankei)
            Me.columnKariirekinAddress = New System.Data.DataColumn("KariirekinAddress", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKariirekinAddress)
            Me.columnChidaiYachinBukkenAddress = New System.Data.DataColumn("ChidaiYachinBukkenAddress", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnChidaiYachinBukkenAddress)
            Me.columnChidaiYachinKashinushiName = New System.Data.DataColumn("ChidaiYachinKashinushiName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnChidaiYachinKashinushiName)
            Me.columnChidaiYachinKashinushiAddress = New System.Data.DataColumn("ChidaiYachinKashinushiAddress", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnChidaiYachinKashinushiAddress)
            ' This and the next column are the only DateTime columns; every other column holds a
            ' String or an Int32.
            Me.columnChidaiYachinFromTaishoKikan = New System.Data.DataColumn("ChidaiYachinFromTaishoKikan", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnChidaiYachinFromTaishoKikan)
            ' Neither date column sets DateTimeMode, so both keep the UnspecifiedLocal default.
            ' The stored values carry no time zone, and XML written from this DataSet presents
            ' them as local time.
            Me.columnChidaiYachinToTaishoKikan = New System.Data.DataColumn("ChidaiYachinToTaishoKikan", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnChidaiYachinToTaishoKikan)
            Me.columnChidaiYachinTekiyo = New System.Data.DataColumn("ChidaiYachinTekiyo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnChidaiYachinTekiyo)
        End Sub

        ''' <summary>
        ''' 新しいC_ZaiKakuchoHojoKamokuOutputRowオブジェクトを生成します。
        ''' </summary>
        Public Function NewC_ZaiKakuchoHojoKamokuOutputRow() As C_ZaiKakuchoHojoKamokuOutputRow
            ' The new row is detached. It has this table's columns but is not in Rows, Count does
            ' not include it, and it never joins the table unless it is passed to
            ' AddC_ZaiKakuchoHojoKamokuOutputRow.
            Return CType(Me.NewRow, C_ZaiKakuchoHojoKamokuOutputRow)
        End Function

        ''' <summary>
        ''' Every row this table creates comes through here, whether from NewRow, Rows.Add of
        ''' values, Load or Merge. So each row in the table is a C_ZaiKakuchoHojoKamokuOutputRow,
        ''' and the casts in Item, in the event overrides and in NewC_ZaiKakuchoHojoKamokuOutputRow
        ''' rely on that.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The builder carries the table and the record slot. The typed row's constructor reads
            ' Me.Table from it, so this is where each row's cached table reference is fixed.
            Return New C_ZaiKakuchoHojoKamokuOutputRow(builder)
        End Function

        ''' <summary>
        ''' This tells the base table the row type, which it uses when it creates typed row arrays
        ''' such as those returned by Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(C_ZaiKakuchoHojoKamokuOutputRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so the untyped RowChanged event fires before the typed one.
        ''' The cast of e.Row holds because every row of this table is created through
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The Event suffix names the hidden delegate field that VB declares for each event.
            ' Testing it for Nothing avoids creating the event-argument object when no typed
            ' handler is attached.
            If (Not Me.C_ZaiKakuchoHojoKamokuOutputRowChangedEvent Is Nothing) Then _
                RaiseEvent C_ZaiKakuchoHojoKamokuOutputRowChanged(Me, New C_ZaiKakuchoHojoKamokuOutputRowChangeEvent(CType(e.Row, C_ZaiKakuchoHojoKamokuOutputRow), e.Action))
        End Sub
        ''' <summary>
        ''' An exception thrown from a RowChanging handler, untyped or typed, propagates out of the
        ''' write and the change is not applied.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' e.Action is passed through unchanged, so typed handlers see the same action as
            ' untyped RowChanging handlers. For example, they see Add from
            ' AddC_ZaiKakuchoHojoKamokuOutputRow and Change from a property setter.
            If (Not Me.C_ZaiKakuchoHojoKamokuOutputRowChangingEvent Is Nothing) Then _
                RaiseEvent C_ZaiKakuchoHojoKamokuOutputRowChanging(Me, New C_ZaiKakuchoHojoKamokuOutputRowChangeEvent(CType(e.Row, C_ZaiKakuchoHojoKamokuOutputRow), e.Action))
        End Sub
        ''' <summary>
        ''' Deleted fires after the row is marked Deleted. Handlers can no longer read its current
        ''' values, only the Original version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Untyped and typed handlers receive the same row object; the typed event only adds
            ' the cast.
            If (Not Me.C_ZaiKakuchoHojoKamokuOutputRowDeletedEvent Is Nothing) Then _
                RaiseEvent C_ZaiKakuchoHojoKamokuOutputRowDeleted(Me, New C_ZaiKakuchoHojoKamokuOutputRowChangeEvent(CType(e.Row, C_ZaiKakuchoHojoKamokuOutputRow), e.Action))
        End Sub
        ''' <summary>
        ''' Deleting fires before the row is marked, while its values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' As with RowChanging, a handler that throws here stops the delete, and the row keeps
            ' its state.
            If (Not Me.C_ZaiKakuchoHojoKamokuOutputRowDeletingEvent Is Nothing) Then _
                RaiseEvent C_ZaiKakuchoHojoKamokuOutputRowDeleting(Me, New C_ZaiKakuchoHojoKamokuOutputRowChangeEvent(CType(e.Row, C_ZaiKakuchoHojoKamokuOutputRow), e.Action))
        End Sub

        ''' <summary>
        ''' 指定されたC_ZaiKakuchoHojoKamokuOutputRowオブジェクトをテーブルから削除します。
        ''' </summary>
        Public Sub RemoveC_ZaiKakuchoHojoKamokuOutputRow(ByVal row As C_ZaiKakuchoHojoKamokuOutputRow)
            ' Rows.Remove deletes the row and accepts the change at once. It leaves no Deleted row
            ' behind for RejectChanges or an update to act on, unlike row.Delete, which keeps the
            ' row until AcceptChanges. The row must belong to this table.
            Me.Rows.Remove(row)
        End Sub

    End Class

    ''' <summary>
    ''' C_ZaiKakuchoHojoKamokuOutputテーブルのレコードを表します。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiKakuchoHojoKamokuOutputRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' The reference is fixed when the row is built, and a row's table does not change. The
        ''' column fields it reads through this reference are rebound whenever the table's InitVars
        ''' runs.
        ''' </summary>
        Private tableC_ZaiKakuchoHojoKamokuOutput As C_ZaiKakuchoHojoKamokuOutputDataTable

        ''' <summary>
        ''' The builder has already attached the row to its table, so Me.Table is set here. The
        ''' table is cached because every accessor finds its column through it.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Within this class file, only the table's NewRowFromBuilder constructs this row
            ' class, so this cast holds for every row built there.
            Me.tableC_ZaiKakuchoHojoKamokuOutput = CType(Me.Table, C_ZaiKakuchoHojoKamokuOutputDataTable)
        End Sub

        ''' <summary>
        ''' NChohyoKbnフィールドの値を設定します。
        ''' </summary>
        Public Property NChohyoKbn() As Object
            Get
                ' This returns the stored value as is, DBNull.Value included, and the setter
                ' accepts DBNull.Value to clear the field. The column is looked up by name on each
                ' access. Every N-prefixed property below follows this pattern.
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChohyoKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' A value of another type is converted to the column type on write, and one that
                ' does not convert makes the write throw ArgumentException. On a row in the table,
                ' a RowChanging handler can also reject the write by throwing. Every N-prefixed
                ' setter below behaves the same way.
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChohyoKbnColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' ChohyoKbnフィールドの値を設定します。
        ''' </summary>
        Public Property ChohyoKbn() As String
            Get
                Try
                    ' The value goes through NullReplace.NStr. An InvalidCastException from that
                    ' conversion is rethrown as StrongTypingException with the original as inner
                    ' exception. Where a null must be told apart from a value, check
                    ' IsChohyoKbnNull or read NChohyoKbn instead. Every string property below
                    ' follows this pattern.
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChohyoKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' On a row in the table, a write outside BeginEdit is committed at once and raises
                ' RowChanging and RowChanged for this one field. Setting several properties
                ' between BeginEdit and EndEdit raises them once for the whole batch.
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChohyoKbnColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NChohyoIDフィールドの値を設定します。
        ''' </summary>
        Public Property NChohyoID() As Object
            Get
                ' On a Deleted row this read throws DeletedRowInaccessibleException. After
                ' RemoveC_ZaiKakuchoHojoKamokuOutputRow it throws RowNotInTableException instead.
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChohyoIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChohyoIDColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' ChohyoIDフィールドの値を設定します。
        ''' </summary>
        Public Property ChohyoID() As Integer
            Get
                Try
                    ' Integer columns go through NullReplace.NInt, with the same exception
                    ' wrapping as the string properties.
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChohyoIDColumn.ColumnName))
                Catch e As InvalidCastException
                    ' Only InvalidCastException is wrapped. DeletedRowInaccessibleException,
                    ' RowNotInTableException and a NullReferenceException from an unbound column
                    ' field pass through unchanged.
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                ' Integer is a value type, so this setter cannot clear the field. Use
                ' SetChohyoIDNull or NChohyoID for that; the same holds for every Integer property
                ' below.
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChohyoIDColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NKamokuNaibuIDフィールドの値を設定します。
        ''' </summary>
        Public Property NKamokuNaibuID() As Object
            Get
                ' This returns either a boxed Int32 or DBNull.Value, so a caller comparing it with
                ' an Integer has to test for DBNull first or use IsKamokuNaibuIDNull.
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KamokuNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KamokuNaibuIDColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' KamokuNaibuIDフィールドの値を設定します。
        ''' </summary>
        Public Property KamokuNaibuID() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KamokuNaibuIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                ' A write marks an Unchanged row as Modified even when the value equals the one
                ' already stored. AcceptChanges or RejectChanges returns the row to Unchanged.
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KamokuNaibuIDColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NHojoNaibuIDフィールドの値を設定します。
        ''' </summary>
        Public Property NHojoNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.HojoNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.HojoNaibuIDColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' HojoNaibuIDフィールドの値を設定します。
        ''' </summary>
        Public Property HojoNaibuID() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.HojoNaibuIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.HojoNaibuIDColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NKamokuCodeフィールドの値を設定します。
        ''' </summary>
        Public Property NKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KamokuCodeColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KamokuCodeColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' KamokuCodeフィールドの値を設定します。
        ''' </summary>
        Public Property KamokuCode() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KamokuCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' This is a String column, so a code such as "0012" keeps its leading zeros
                ' exactly as given, which an Int32 column would not.
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KamokuCodeColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NKamokuNameフィールドの値を設定します。
        ''' </summary>
        Public Property NKamokuName() As Object
            Get
                ' Reads use the default row version. Between BeginEdit and EndEdit that is the
                ' proposed value; otherwise it is the current one.
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KamokuNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KamokuNameColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' KamokuNameフィールドの値を設定します。
        ''' </summary>
        Public Property KamokuName() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KamokuNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' A write made from inside a RowChanged handler on the same row raises the events
                ' again, so such a handler needs a guard against re-entering itself.
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KamokuNameColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NHojoCodeフィールドの値を設定します。
        ''' </summary>
        Public Property NHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.HojoCodeColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.HojoCodeColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' HojoCodeフィールドの値を設定します。
        ''' </summary>
        Public Property HojoCode() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.HojoCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.HojoCodeColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NHojoNameフィールドの値を設定します。
        ''' </summary>
        Public Property NHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.HojoNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.HojoNameColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' HojoNameフィールドの値を設定します。
        ''' </summary>
        Public Property HojoName() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.HojoNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.HojoNameColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NYochokinKinyuKikanNameフィールドの値を設定します。
        ''' </summary>
        Public Property NYochokinKinyuKikanName() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinKinyuKikanNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinKinyuKikanNameColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' YochokinKinyuKikanNameフィールドの値を設定します。
        ''' </summary>
        Public Property YochokinKinyuKikanName() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinKinyuKikanNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinKinyuKikanNameColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NYochokinShitenNameフィールドの値を設定します。
        ''' </summary>
        Public Property NYochokinShitenName() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinShitenNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinShitenNameColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' YochokinShitenNameフィールドの値を設定します。
        ''' </summary>
        Public Property YochokinShitenName() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinShitenNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinShitenNameColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NYochokinKindフィールドの値を設定します。
        ''' </summary>
        Public Property NYochokinKind() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinKindColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinKindColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' YochokinKindフィールドの値を設定します。
        ''' </summary>
        Public Property YochokinKind() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinKindColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinKindColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NYochokinKozaCodeフィールドの値を設定します。
        ''' </summary>
        Public Property NYochokinKozaCode() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinKozaCodeColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinKozaCodeColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' YochokinKozaCodeフィールドの値を設定します。
        ''' </summary>
        Public Property YochokinKozaCode() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinKozaCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinKozaCodeColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NYochokinTekiyoフィールドの値を設定します。
        ''' </summary>
        Public Property NYochokinTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinTekiyoColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinTekiyoColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' YochokinTekiyoフィールドの値を設定します。
        ''' </summary>
        Public Property YochokinTekiyo() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinTekiyoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinTekiyoColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NUketoriTegataBankNameフィールドの値を設定します。
        ''' </summary>
        Public Property NUketoriTegataBankName() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.UketoriTegataBankNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.UketoriTegataBankNameColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' UketoriTegataBankNameフィールドの値を設定します。
        ''' </summary>
        Public Property UketoriTegataBankName() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.UketoriTegataBankNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.UketoriTegataBankNameColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NUketoriTegataShitenNameフィールドの値を設定します。
        ''' </summary>
        Public Property NUketoriTegataShitenName() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.UketoriTegataShitenNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.UketoriTegataShitenNameColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' UketoriTegataShitenNameフィールドの値を設定します。
        ''' </summary>
        Public Property UketoriTegataShitenName() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.UketoriTegataShitenNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.UketoriTegataShitenNameColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NUrikakekinAitesakiAddressフィールドの値を設定します。
        ''' </summary>
        Public Property NUrikakekinAitesakiAddress() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.UrikakekinAitesakiAddressColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.UrikakekinAitesakiAddressColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' UrikakekinAitesakiAddressフィールドの値を設定します。
        ''' </summary>
        Public Property UrikakekinAitesakiAddress() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.UrikakekinAitesakiAddressColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.UrikakekinAitesakiAddressColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NUrikakekinTekiyoフィールドの値を設定します。
        ''' </summary>
        Public Property NUrikakekinTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.UrikakekinTekiyoColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.UrikakekinTekiyoColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' UrikakekinTekiyoフィールドの値を設定します。
        ''' </summary>
        Public Property UrikakekinTekiyo() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.UrikakekinTekiyoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.UrikakekinTekiyoColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NKaribaraikinAitesakiAddressフィールドの値を設定します。
        ''' </summary>
        Public Property NKaribaraikinAitesakiAddress() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaribaraikinAitesakiAddressColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaribaraikinAitesakiAddressColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' KaribaraikinAitesakiAddressフィールドの値を設定します。
        ''' </summary>
        Public Property KaribaraikinAitesakiAddress() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaribaraikinAitesakiAddressColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaribaraikinAitesakiAddressColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NKaribaraikinKankeiフィールドの値を設定します。
        ''' </summary>
        Public Property NKaribaraikinKankei() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaribaraikinKankeiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaribaraikinKankeiColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' KaribaraikinKankeiフィールドの値を設定します。
        ''' </summary>
        Public Property KaribaraikinKankei() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaribaraikinKankeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaribaraikinKankeiColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NKashitsukekinKankeiフィールドの値を設定します。
        ''' </summary>
        Public Property NKashitsukekinKankei() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KashitsukekinKankeiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KashitsukekinKankeiColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' KashitsukekinKankeiフィールドの値を設定します。
        ''' </summary>
        Public Property KashitsukekinKankei() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KashitsukekinKankeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KashitsukekinKankeiColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NKashitsukekinAddressフィールドの値を設定します。
        ''' </summary>
        Public Property NKashitsukekinAddress() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KashitsukekinAddressColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KashitsukekinAddressColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' KashitsukekinAddressフィールドの値を設定します。
        ''' </summary>
        Public Property KashitsukekinAddress() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KashitsukekinAddressColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KashitsukekinAddressColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NTanaoroshiTekiyoフィールドの値を設定します。
        ''' </summary>
        Public Property NTanaoroshiTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.TanaoroshiTekiyoColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.TanaoroshiTekiyoColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' TanaoroshiTekiyoフィールドの値を設定します。
        ''' </summary>
        Public Property TanaoroshiTekiyo() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.TanaoroshiTekiyoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.TanaoroshiTekiyoColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NYukashokenKbnフィールドの値を設定します。
        ''' </summary>
        Public Property NYukashokenKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YukashokenKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YukashokenKbnColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' YukashokenKbnフィールドの値を設定します。
        ''' </summary>
        Public Property YukashokenKbn() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YukashokenKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YukashokenKbnColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NYukashokenTekiyoフィールドの値を設定します。
        ''' </summary>
        Public Property NYukashokenTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YukashokenTekiyoColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YukashokenTekiyoColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' YukashokenTekiyoフィールドの値を設定します。
        ''' </summary>
        Public Property YukashokenTekiyo() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YukashokenTekiyoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YukashokenTekiyoColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NShiharaiTegataBankNameフィールドの値を設定します。
        ''' </summary>
        Public Property NShiharaiTegataBankName() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ShiharaiTegataBankNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ShiharaiTegataBankNameColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' ShiharaiTegataBankNameフィールドの値を設定します。
        ''' </summary>
        Public Property ShiharaiTegataBankName() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ShiharaiTegataBankNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ShiharaiTegataBankNameColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NShiharaiTegataShitenNameフィールドの値を設定します。
        ''' </summary>
        Public Property NShiharaiTegataShitenName() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ShiharaiTegataShitenNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ShiharaiTegataShitenNameColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' ShiharaiTegataShitenNameフィールドの値を設定します。
        ''' </summary>
        Public Property ShiharaiTegataShitenName() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ShiharaiTegataShitenNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ShiharaiTegataShitenNameColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NKaikakekinAitesakiAddressフィールドの値を設定します。
        ''' </summary>
        Public Property NKaikakekinAitesakiAddress() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaikakekinAitesakiAddressColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaikakekinAitesakiAddressColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' KaikakekinAitesakiAddressフィールドの値を設定します。
        ''' </summary>
        Public Property KaikakekinAitesakiAddress() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaikakekinAitesakiAddressColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaikakekinAitesakiAddressColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NKaikakekinTekiyoフィールドの値を設定します。
        ''' </summary>
        Public Property NKaikakekinTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaikakekinTekiyoColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaikakekinTekiyoColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' KaikakekinTekiyoフィールドの値を設定します。
        ''' </summary>
        Public Property KaikakekinTekiyo() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaikakekinTekiyoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaikakekinTekiyoColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NKariukekinAitesakiAddressフィールドの値を設定します。
        ''' </summary>
        Public Property NKariukekinAitesakiAddress() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariukekinAitesakiAddressColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariukekinAitesakiAddressColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' KariukekinAitesakiAddressフィールドの値を設定します。
        ''' </summary>
        Public Property KariukekinAitesakiAddress() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariukekinAitesakiAddressColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariukekinAitesakiAddressColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NKariukekinKankeiフィールドの値を設定します。
        ''' </summary>
        Public Property NKariukekinKankei() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariukekinKankeiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariukekinKankeiColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' KariukekinKankeiフィールドの値を設定します。
        ''' </summary>
        Public Property KariukekinKankei() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariukekinKankeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariukekinKankeiColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NKariirekinKankeiフィールドの値を設定します。
        ''' </summary>
        Public Property NKariirekinKankei() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariirekinKankeiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariirekinKankeiColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' KariirekinKankeiフィールドの値を設定します。
        ''' </summary>
        Public Property KariirekinKankei() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariirekinKankeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariirekinKankeiColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NKariirekinAddressフィールドの値を設定します。
        ''' </summary>
        Public Property NKariirekinAddress() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariirekinAddressColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariirekinAddressColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' KariirekinAddressフィールドの値を設定します。
        ''' </summary>
        Public Property KariirekinAddress() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariirekinAddressColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariirekinAddressColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NChidaiYachinBukkenAddressフィールドの値を設定します。
        ''' </summary>
        Public Property NChidaiYachinBukkenAddress() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinBukkenAddressColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinBukkenAddressColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' ChidaiYachinBukkenAddressフィールドの値を設定します。
        ''' </summary>
        Public Property ChidaiYachinBukkenAddress() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinBukkenAddressColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinBukkenAddressColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NChidaiYachinKashinushiNameフィールドの値を設定します。
        ''' </summary>
        Public Property NChidaiYachinKashinushiName() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinKashinushiNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinKashinushiNameColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' ChidaiYachinKashinushiNameフィールドの値を設定します。
        ''' </summary>
        Public Property ChidaiYachinKashinushiName() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinKashinushiNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinKashinushiNameColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NChidaiYachinKashinushiAddressフィールドの値を設定します。
        ''' </summary>
        Public Property NChidaiYachinKashinushiAddress() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinKashinushiAddressColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinKashinushiAddressColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' ChidaiYachinKashinushiAddressフィールドの値を設定します。
        ''' </summary>
        Public Property ChidaiYachinKashinushiAddress() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinKashinushiAddressColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinKashinushiAddressColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NChidaiYachinFromTaishoKikanフィールドの値を設定します。
        ''' </summary>
        Public Property NChidaiYachinFromTaishoKikan() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinFromTaishoKikanColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinFromTaishoKikanColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' ChidaiYachinFromTaishoKikanフィールドの値を設定します。
        ''' </summary>
        Public Property ChidaiYachinFromTaishoKikan() As Date
            Get
                Try
                    ' CDate throws InvalidCastException on DBNull.Value, so a null date surfaces
                    ' here as StrongTypingException. Check IsChidaiYachinFromTaishoKikanNull
                    ' before reading.
                    Return CDate(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinFromTaishoKikanColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                ' A Date cannot hold null, so clearing this field needs
                ' SetChidaiYachinFromTaishoKikanNull or NChidaiYachinFromTaishoKikan.
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinFromTaishoKikanColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NChidaiYachinToTaishoKikanフィールドの値を設定します。
        ''' </summary>
        Public Property NChidaiYachinToTaishoKikan() As Object
            Get
                ' This is how to read the end date without an exception when it may be null: the
                ' result is either a boxed DateTime or DBNull.Value.
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinToTaishoKikanColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinToTaishoKikanColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' ChidaiYachinToTaishoKikanフィールドの値を設定します。
        ''' </summary>
        Public Property ChidaiYachinToTaishoKikan() As Date
            Get
                Try
                    ' As with the start date, a null value throws StrongTypingException here, so
                    ' test IsChidaiYachinToTaishoKikanNull first.
                    Return CDate(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinToTaishoKikanColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                ' To clear this field, use SetChidaiYachinToTaishoKikanNull or
                ' NChidaiYachinToTaishoKikan; this setter always stores a date.
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinToTaishoKikanColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NChidaiYachinTekiyoフィールドの値を設定します。
        ''' </summary>
        Public Property NChidaiYachinTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinTekiyoColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinTekiyoColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' ChidaiYachinTekiyoフィールドの値を設定します。
        ''' </summary>
        Public Property ChidaiYachinTekiyo() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinTekiyoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinTekiyoColumn.ColumnName) = Value
            End Set
        End Property
        Public Function IsChohyoKbnNull() As Boolean
            ' This reports whether the current version of the field holds DBNull. Every Is...Null
            ' method below checks its own column the same way.
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChohyoKbnColumn.ColumnName)
        End Function
        Public Sub SetChohyoKbnNull()
            ' This stores DBNull.Value and raises the same change events as any other write.
            ' Besides the N-prefixed setters, it is the only way to clear an Integer or Date
            ' field.
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChohyoKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsChohyoIDNull() As Boolean
            ' For an Integer column this is how to tell a stored null from a stored number, since
            ' the Integer that ChohyoID returns cannot itself represent null.
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChohyoIDColumn.ColumnName)
        End Function
        Public Sub SetChohyoIDNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChohyoIDColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.KamokuNaibuIDColumn.ColumnName)
        End Function
        Public Sub SetKamokuNaibuIDNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KamokuNaibuIDColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsHojoNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.HojoNaibuIDColumn.ColumnName)
        End Function
        Public Sub SetHojoNaibuIDNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.HojoNaibuIDColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.KamokuCodeColumn.ColumnName)
        End Function
        Public Sub SetKamokuCodeNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KamokuCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.KamokuNameColumn.ColumnName)
        End Function
        Public Sub SetKamokuNameNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KamokuNameColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.HojoCodeColumn.ColumnName)
        End Function
        Public Sub SetHojoCodeNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.HojoCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsHojoNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.HojoNameColumn.ColumnName)
        End Function
        Public Sub SetHojoNameNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.HojoNameColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsYochokinKinyuKikanNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinKinyuKikanNameColumn.ColumnName)
        End Function
        Public Sub SetYochokinKinyuKikanNameNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinKinyuKikanNameColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsYochokinShitenNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinShitenNameColumn.ColumnName)
        End Function
        Public Sub SetYochokinShitenNameNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinShitenNameColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsYochokinKindNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinKindColumn.ColumnName)
        End Function
        Public Sub SetYochokinKindNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinKindColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsYochokinKozaCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinKozaCodeColumn.ColumnName)
        End Function
        Public Sub SetYochokinKozaCodeNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinKozaCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsYochokinTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinTekiyoColumn.ColumnName)
        End Function
        Public Sub SetYochokinTekiyoNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YochokinTekiyoColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsUketoriTegataBankNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.UketoriTegataBankNameColumn.ColumnName)
        End Function
        Public Sub SetUketoriTegataBankNameNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.UketoriTegataBankNameColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsUketoriTegataShitenNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.UketoriTegataShitenNameColumn.ColumnName)
        End Function
        Public Sub SetUketoriTegataShitenNameNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.UketoriTegataShitenNameColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsUrikakekinAitesakiAddressNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.UrikakekinAitesakiAddressColumn.ColumnName)
        End Function
        Public Sub SetUrikakekinAitesakiAddressNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.UrikakekinAitesakiAddressColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsUrikakekinTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.UrikakekinTekiyoColumn.ColumnName)
        End Function
        Public Sub SetUrikakekinTekiyoNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.UrikakekinTekiyoColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsKaribaraikinAitesakiAddressNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaribaraikinAitesakiAddressColumn.ColumnName)
        End Function
        Public Sub SetKaribaraikinAitesakiAddressNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaribaraikinAitesakiAddressColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsKaribaraikinKankeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaribaraikinKankeiColumn.ColumnName)
        End Function
        Public Sub SetKaribaraikinKankeiNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaribaraikinKankeiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsKashitsukekinKankeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.KashitsukekinKankeiColumn.ColumnName)
        End Function
        Public Sub SetKashitsukekinKankeiNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KashitsukekinKankeiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsKashitsukekinAddressNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.KashitsukekinAddressColumn.ColumnName)
        End Function
        Public Sub SetKashitsukekinAddressNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KashitsukekinAddressColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsTanaoroshiTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.TanaoroshiTekiyoColumn.ColumnName)
        End Function
        Public Sub SetTanaoroshiTekiyoNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.TanaoroshiTekiyoColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsYukashokenKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.YukashokenKbnColumn.ColumnName)
        End Function
        Public Sub SetYukashokenKbnNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YukashokenKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsYukashokenTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.YukashokenTekiyoColumn.ColumnName)
        End Function
        Public Sub SetYukashokenTekiyoNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.YukashokenTekiyoColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsShiharaiTegataBankNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.ShiharaiTegataBankNameColumn.ColumnName)
        End Function
        Public Sub SetShiharaiTegataBankNameNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ShiharaiTegataBankNameColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsShiharaiTegataShitenNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.ShiharaiTegataShitenNameColumn.ColumnName)
        End Function
        Public Sub SetShiharaiTegataShitenNameNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ShiharaiTegataShitenNameColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsKaikakekinAitesakiAddressNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaikakekinAitesakiAddressColumn.ColumnName)
        End Function
        Public Sub SetKaikakekinAitesakiAddressNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaikakekinAitesakiAddressColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsKaikakekinTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaikakekinTekiyoColumn.ColumnName)
        End Function
        Public Sub SetKaikakekinTekiyoNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KaikakekinTekiyoColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsKariukekinAitesakiAddressNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariukekinAitesakiAddressColumn.ColumnName)
        End Function
        Public Sub SetKariukekinAitesakiAddressNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariukekinAitesakiAddressColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsKariukekinKankeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariukekinKankeiColumn.ColumnName)
        End Function
        Public Sub SetKariukekinKankeiNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariukekinKankeiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsKariirekinKankeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariirekinKankeiColumn.ColumnName)
        End Function
        Public Sub SetKariirekinKankeiNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariirekinKankeiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsKariirekinAddressNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariirekinAddressColumn.ColumnName)
        End Function
        Public Sub SetKariirekinAddressNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.KariirekinAddressColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsChidaiYachinBukkenAddressNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinBukkenAddressColumn.ColumnName)
        End Function
        Public Sub SetChidaiYachinBukkenAddressNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinBukkenAddressColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsChidaiYachinKashinushiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinKashinushiNameColumn.ColumnName)
        End Function
        Public Sub SetChidaiYachinKashinushiNameNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinKashinushiNameColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsChidaiYachinKashinushiAddressNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinKashinushiAddressColumn.ColumnName)
        End Function
        Public Sub SetChidaiYachinKashinushiAddressNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinKashinushiAddressColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ''' <summary>
        ''' The two date columns are independent. Nothing in this class requires the start date to
        ''' be on or before the end date, or requires both to be null together.
        ''' </summary>
        Public Function IsChidaiYachinFromTaishoKikanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinFromTaishoKikanColumn.ColumnName)
        End Function
        Public Sub SetChidaiYachinFromTaishoKikanNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinFromTaishoKikanColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsChidaiYachinToTaishoKikanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinToTaishoKikanColumn.ColumnName)
        End Function
        Public Sub SetChidaiYachinToTaishoKikanNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinToTaishoKikanColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsChidaiYachinTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinTekiyoColumn.ColumnName)
        End Function
        Public Sub SetChidaiYachinTekiyoNull()
            Me(Me.tableC_ZaiKakuchoHojoKamokuOutput.ChidaiYachinTekiyoColumn.ColumnName) = System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' C_ZaiKakuchoHojoKamokuOutputRowChangeイベントのイベント情報を表します。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiKakuchoHojoKamokuOutputRowChangeEvent
        Inherits System.EventArgs

        Private eventRow As C_ZaiKakuchoHojoKamokuOutputRow
        Private eventAction As System.Data.DataRowAction

        ''' <summary>
        ''' The row and the action are captured when the event is raised and are read-only
        ''' afterwards.
        ''' </summary>
        Public Sub New(ByVal row As C_ZaiKakuchoHojoKamokuOutputRow, ByVal action As DataRowAction)
            MyBase.New()
            ' The row is held as a reference, not a copy. A handler reading it sees the row's
            ' values at the time it reads them, including writes made by handlers that ran before
            ' it.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' イベントを発生させた時の、列に対する動作を取得します。
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Besides Add, Change and Delete, AcceptChanges raises RowChanging and RowChanged
                ' with Commit, and RejectChanges raises them with Rollback. Handlers that should
                ' react only to edits need to test this value.
                Return Me.eventAction
            End Get
        End Property

        ''' <summary>
        ''' イベントのC_ZaiKakuchoHojoKamokuOutputRowオブジェクトを取得します。
        ''' </summary>
        Public ReadOnly Property Row() As C_ZaiKakuchoHojoKamokuOutputRow
            Get
                ' For the Deleted event this row is already marked Deleted, so its current values
                ' cannot be read.
                Return Me.eventRow
            End Get
        End Property
    End Class

    ''' <summary>
    ''' C_ZaiKakuchoHojoKamokuOutputRowChangeイベントに使用する型を表します。
    ''' </summary>
    Public Delegate Sub C_ZaiKakuchoHojoKamokuOutputRowChangeEventHandler( _
            ByVal sender As Object, _
            ByVal e As C_ZaiKakuchoHojoKamokuOutputRowChangeEvent)

End Class
