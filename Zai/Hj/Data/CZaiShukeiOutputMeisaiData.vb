' Defines a typed DataSet holding one table, C_ZaiShukeiOutputMeisai, whose rows carry an Int32
' KamokuCode, three String columns and twenty Decimal columns, ten of them with a Gokei suffix.
' The outer DataSet builds that table in InitClass when it is created directly. When it is
' deserialized or read through XML, it instead rebuilds the table from a schema and merges in the
' data. In those paths InitVars runs last, so the cached table and column fields point at the
' objects actually held in Tables and Columns. The nested table creates typed rows through
' NewRowFromBuilder and re-raises the base row events as typed events. Each typed row reads and
' writes cells by the column names held in its owning table's cached column fields.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' Serializable lets the DataSet pass through formatter serialization, which comes back through the
''' protected constructor below, and DebuggerStepThrough makes the debugger step over its code. Both
''' constructors end by hooking SchemaChanged to Tables and Relations, so any later removal re-binds
''' the cached fields through InitVars.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class CZaiShukeiOutputMeisaiData
    Inherits DataSet

    '型付DataSet本体
    Public Const TypeDataSetId As String = "CZaiShukeiOutputMeisaiData"

    ''' <summary>
    ''' Cached reference to the one typed table, read by the C_ZaiShukeiOutputMeisai property
    ''' instead of looking the table up by name each time. It is valid only after InitClass or
    ''' InitVars has run, and it becomes Nothing if InitVars runs while no table of that name is in
    ''' Tables.
    ''' </summary>
    Private tableC_ZaiShukeiOutputMeisai As _
                            C_ZaiShukeiOutputMeisaiDataTable
    
    ''' <summary>
    ''' Construction path for a fresh instance: InitClass builds the default schema and table
    ''' directly, so no InitVars call is needed here. The handler is attached afterwards and reacts
    ''' only to removals.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Call InitClass()
        ' One delegate serves both collections, so removing either a table or a relation re-runs
        ' InitVars and keeps the cached fields in step with the collections.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = New System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Deserialization path. The schema arrives as an XML string under the XmlSchema key and is
    ''' applied before GetSerializationData loads the data, because data cannot be placed into
    ''' columns that do not exist yet.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, _
                      ByVal context As StreamingContext)

        ' The parameterless base constructor is used, so the base class does not read the
        ' serialization info itself; the steps below read it in a fixed order.
        MyBase.New()

        Dim strSchema As String = CStr(info.GetValue("XmlSchema", _
                                                     GetType(System.String)))
        ' With a schema string present, the table and settings are rebuilt from it. Without one,
        ' the default schema from InitClass is used and only the data comes from the info.
        If strSchema IsNot Nothing Then
            Dim dsSchema As New DataSet
            ' ReadXmlSchema builds an empty DataSet whose tables and columns mirror the serialized
            ' schema; no rows are read at this stage.
            dsSchema.ReadXmlSchema(New XmlTextReader(New _
             System.IO.StringReader(strSchema)))
            ' The typed table is added only when the schema has a table of exactly this name. The
            ' copy constructor copies table-level settings but no columns, so the table added here
            ' is still without columns.
            If dsSchema.Tables("C_ZaiShukeiOutputMeisai") IsNot Nothing Then
                Me.Tables.Add(New C_ZaiShukeiOutputMeisaiDataTable _
                                        (dsSchema.Tables("C_ZaiShukeiOutputMeisai")))
            End If
            ' DataSet-level settings are taken from the schema so the rebuilt instance matches
            ' what was serialized rather than the InitClass defaults, for example a Locale other
            ' than en-US.
            Me.DataSetName = dsSchema.DataSetName
            Me.Prefix = dsSchema.Prefix
            Me.Namespace = dsSchema.Namespace
            Me.Locale = dsSchema.Locale
            Me.CaseSensitive = dsSchema.CaseSensitive
            Me.EnforceConstraints = dsSchema.EnforceConstraints
            ' Merge with MissingSchemaAction.Add adds the schema's columns to the same-named,
            ' still column-less typed table, and adds any further tables the schema contains.
            ' Neither side holds rows yet, so only schema is transferred here.
            Me.Merge(dsSchema, False, System.Data.MissingSchemaAction.Add)
            ' InitVars has to follow Merge, since only now do the columns exist to be bound by
            ' name. Without it the column fields stay Nothing and every typed row property fails
            ' with NullReferenceException when it reads ColumnName.
            Me.InitVars()
        Else
            ' No schema was serialized, so the standard table and its columns are built as for a
            ' new instance.
            Call InitClass()
        End If
        ' Loads the serialized data into the tables that now exist; this must come after the
        ' schema branch above.
        Call GetSerializationData(info, context)
        ' Hooked last, so none of the table and column setup above fires SchemaChanged; from here
        ' on, removals keep the cached fields in step.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = New System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler

    End Sub

    ''' <summary>
    ''' Designers serialize the table's content rather than the reference, and Browsable False hides
    ''' the property from property grids. It returns the cached field, which is Nothing whenever the
    ''' DataSet holds no table of this name, for instance after that table was removed.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content), System.ComponentModel.Browsable(False)>
    Public ReadOnly Property C_ZaiShukeiOutputMeisai() As _
                                 C_ZaiShukeiOutputMeisaiDataTable
        Get
            Return Me.tableC_ZaiShukeiOutputMeisai
        End Get
    End Property

    ''' <summary>
    ''' The base Clone builds a new instance of this type and copies the schema without rows.
    ''' InitVars then re-reads the table and columns from the clone's own collections, so its cached
    ''' fields match what the clone actually holds.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As CZaiShukeiOutputMeisaiData = _
                                  CType(MyBase.Clone, CZaiShukeiOutputMeisaiData)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False keeps the Tables collection out of designer code serialization; the typed
    ''' table is reached through its own property instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same suppression for Relations; no relations are defined in this DataSet.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Called when the DataSet is read through IXmlSerializable, for example by XmlSerializer.
    ''' Reset first clears the existing tables, and those removals fire SchemaChanged, which runs
    ''' InitVars and leaves the cached table field Nothing until the table is added again below.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As _
                                                XmlReader)

        Me.Reset()
        ' The XML is read into a plain DataSet first. ReadXml uses an inline schema if the XML
        ' carries one and otherwise infers one from the elements, and the result is then
        ' transferred into this typed instance the same way the deserialization constructor does
        ' it.
        Dim ds As DataSet = New DataSet
        ds.ReadXml(reader)
        ' Only a table with exactly this name becomes the typed table. If it is missing, the typed
        ' table is not re-created, and InitVars below sets the cached field to Nothing.
        If ds.Tables("C_ZaiShukeiOutputMeisai") IsNot Nothing Then
            Me.Tables.Add(New C_ZaiShukeiOutputMeisaiDataTable _
                                            (ds.Tables("C_ZaiShukeiOutputMeisai")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        ' Merge fills the column-less typed table with the columns and rows from ds and adds any
        ' other tables it carries. InitVars afterwards binds the cached fields to those columns;
        ' without it, the row properties would fail.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        Me.InitVars()
        Return
    End Sub
    
    ''' <summary>
    ''' Supplies the schema to IXmlSerializable consumers by writing this DataSet's own schema into
    ''' memory and parsing it back as an XmlSchema object.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As New System.IO.MemoryStream()
        ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8.
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' Rewinding is required: after writing, the position sits at the end of the stream, and
        ' reading from there would find no schema.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' The single place that brings the cached fields back in line after Clone, Merge or a removal.
    ''' It looks the table up by name and, if found, lets the table re-bind its column fields, while
    ''' a missing table just leaves the field Nothing. A table of this name that is a plain
    ''' DataTable rather than the typed class would make the CType throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableC_ZaiShukeiOutputMeisai = _
                  CType(Me.Tables("C_ZaiShukeiOutputMeisai"),  _
                                   C_ZaiShukeiOutputMeisaiDataTable)
        If (Not (Me.tableC_ZaiShukeiOutputMeisai) Is Nothing) Then
            Me.tableC_ZaiShukeiOutputMeisai.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the default schema for a fresh instance: DataSet settings first, then the one typed
    ''' table.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' Locale governs culture-sensitive comparison and sorting inside the DataSet. Fixing it to
        ' en-US keeps those results the same regardless of the machine's current culture.
        Me.Locale = _
                  New System.Globalization.CultureInfo("en-US")
        ' CaseSensitive False makes string comparisons in Select, filters and sorts ignore case.
        ' For example, HojoCode values "a1" and "A1" compare as equal.
        Me.CaseSensitive = False
        ' EnforceConstraints only has an effect once keys or other constraints exist. InitClass
        ' defines none, so there is nothing for it to check on this schema as built here.
        Me.EnforceConstraints = True

        ' The table's own InitClass creates its 24 columns and binds the column fields, so this
        ' path does not need InitVars.
        Me.tableC_ZaiShukeiOutputMeisai = _
                  New C_ZaiShukeiOutputMeisaiDataTable()
        Me.Tables.Add(Me.tableC_ZaiShukeiOutputMeisai)

    End Sub

    ''' <summary>
    ''' Private and returning False, so designers following the ShouldSerialize naming convention
    ''' never emit code for the typed table property.
    ''' </summary>
    Private Function ShouldSerializeC_ZaiShukeiOutputMeisai() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Runs for every change to Tables or Relations but acts only on Remove, because a removed
    ''' table would leave the cached field pointing at an object no longer in this DataSet.
    ''' Additions are not handled, so code that adds a replacement table must call InitVars itself,
    ''' as ReadXmlSerializable and the deserialization constructor do.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, _
                              ByVal e As System.ComponentModel.CollectionChangeEventArgs)

        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If

    End Sub

#Region "DataTable定義"

    ''' <summary>
    ''' The typed table has 24 columns in a fixed order: the Int32 KamokuCode, three String columns,
    ''' then twenty Decimal columns, the last ten with the Gokei suffix. It implements IEnumerable
    ''' over its rows, so it can be used directly in For Each.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiShukeiOutputMeisaiDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column objects. InitClass sets them for a new table and InitVars sets them after
        ''' cloning or merging. The row properties read ColumnName from them on every access, so
        ''' they must not be Nothing while rows are in use.
        ''' </summary>
        Private columnKamokuCode As DataColumn

        Private columnHojoCode As DataColumn

        Private columnKamokuHyojiName As DataColumn

        Private columnHojoHyojiName As DataColumn

        ''' <summary>
        ''' First of the ten Decimal amount columns. The order of these fields matches both the
        ''' InitClass order and the ItemArray order in AddC_ZaiShukeiOutputMeisaiRow.
        ''' </summary>
        Private columnZengetsuZandaka As DataColumn

        Private columnKarikataHasseiGaku As DataColumn

        Private columnKashikataHasseiGaku As DataColumn

        Private columnTogetsuZandaka As DataColumn

        Private columnTogetsuKoseihi As DataColumn

        Private columnKishuZandaka As DataColumn

        Private columnKishuKoseihi As DataColumn

        Private columnKarikataRuikei As DataColumn

        Private columnKashikataRuikei As DataColumn

        Private columnZogen As DataColumn

        ''' <summary>
        ''' First of the ten Gokei columns, also Decimal, in the same sequence as the ten amount
        ''' columns above, from ZengetsuZandaka through Zogen.
        ''' </summary>
        Private columnZengetsuZandakaGokei As DataColumn

        Private columnKarikataHasseiGakuGokei As DataColumn

        Private columnKashikataHasseiGakuGokei As DataColumn

        Private columnTogetsuZandakaGokei As DataColumn

        Private columnTogetsuKoseihiGokei As DataColumn

        Private columnKishuZandakaGokei As DataColumn

        Private columnKishuKoseihiGokei As DataColumn

        Private columnKarikataRuikeiGokei As DataColumn

        Private columnKashikataRuikeiGokei As DataColumn

        Private columnZogenGokei As DataColumn

        ''' <summary>
        ''' Used for new tables and by CreateInstance, so base operations that build another
        ''' instance also start from the full column set. The name passed to the base must equal the
        ''' name the DataSet's InitVars looks up.
        ''' </summary>
        Friend Sub New()
            MyBase.New("C_ZaiShukeiOutputMeisai")
            Call InitClass()
            Return
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from an untyped table; columns and rows come later
        ''' through Merge, after which InitVars binds the fields. The source table must belong to a
        ''' DataSet, because its DataSet's settings are read without a Nothing check.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' A setting equal to the owning DataSet's is left unset, so this table keeps
            ' inheriting it from whichever DataSet it joins; only explicit differences are copied.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name: en-US against en-US is skipped, while en-US against
            ' ja-JP copies the table's own locale.
            If (table.Locale.ToString _
                <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace _
                <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' These three settings are copied without any comparison against the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
            Return
        End Sub

        ''' <summary>
        ''' Browsable False hides this from property grids. The value counts rows in Deleted state
        ''' too, because Rows keeps them until changes are accepted.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Friend accessors for the cached columns, which the typed row uses to get each column's
        ''' name. They return Nothing until InitClass or InitVars has bound the field.
        ''' </summary>
        Friend ReadOnly Property KamokuCodeColumn() As DataColumn
            Get
                Return Me.columnKamokuCode
            End Get
        End Property

        Friend ReadOnly Property HojoCodeColumn() As DataColumn
            Get
                Return Me.columnHojoCode
            End Get
        End Property

        Friend ReadOnly Property KamokuHyojiNameColumn() As DataColumn
            Get
                Return Me.columnKamokuHyojiName
            End Get
        End Property

        Friend ReadOnly Property HojoHyojiNameColumn() As DataColumn
            Get
                Return Me.columnHojoHyojiName
            End Get
        End Property

        Friend ReadOnly Property ZengetsuZandakaColumn() As DataColumn
            Get
                Return Me.columnZengetsuZandaka
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGakuColumn() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGakuColumn() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku
            End Get
        End Property

        Friend ReadOnly Property TogetsuZandakaColumn() As DataColumn
            Get
                Return Me.columnTogetsuZandaka
            End Get
        End Property

        Friend ReadOnly Property TogetsuKoseihiColumn() As DataColumn
            Get
                Return Me.columnTogetsuKoseihi
            End Get
        End Property

        Friend ReadOnly Property KishuZandakaColumn() As DataColumn
            Get
                Return Me.columnKishuZandaka
            End Get
        End Property

        Friend ReadOnly Property KishuKoseihiColumn() As DataColumn
            Get
                Return Me.columnKishuKoseihi
            End Get
        End Property

        Friend ReadOnly Property KarikataRuikeiColumn() As DataColumn
            Get
                Return Me.columnKarikataRuikei
            End Get
        End Property

        Friend ReadOnly Property KashikataRuikeiColumn() As DataColumn
            Get
                Return Me.columnKashikataRuikei
            End Get
        End Property

        Friend ReadOnly Property ZogenColumn() As DataColumn
            Get
                Return Me.columnZogen
            End Get
        End Property

        ''' <summary>
        ''' The Gokei accessors follow the same pattern and are bound in the same InitVars pass as
        ''' the columns above.
        ''' </summary>
        Friend ReadOnly Property ZengetsuZandakaGokeiColumn() As DataColumn
            Get
                Return Me.columnZengetsuZandakaGokei
            End Get
        End Property

        Friend ReadOnly Property KarikataHasseiGakuGokeiColumn() As DataColumn
            Get
                Return Me.columnKarikataHasseiGakuGokei
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGakuGokeiColumn() As DataColumn
            Get
                Return Me.columnKashikataHasseiGakuGokei
            End Get
        End Property

        Friend ReadOnly Property TogetsuZandakaGokeiColumn() As DataColumn
            Get
                Return Me.columnTogetsuZandakaGokei
            End Get
        End Property

        Friend ReadOnly Property TogetsuKoseihiGokeiColumn() As DataColumn
            Get
                Return Me.columnTogetsuKoseihiGokei
            End Get
        End Property

        Friend ReadOnly Property KishuZandakaGokeiColumn() As DataColumn
            Get
                Return Me.columnKishuZandakaGokei
            End Get
        End Property

        Friend ReadOnly Property KishuKoseihiGokeiColumn() As DataColumn
            Get
                Return Me.columnKishuKoseihiGokei
            End Get
        End Property

        Friend ReadOnly Property KarikataRuikeiGokeiColumn() As DataColumn
            Get
                Return Me.columnKarikataRuikeiGokei
            End Get
        End Property

        Friend ReadOnly Property KashikataRuikeiGokeiColumn() As DataColumn
            Get
                Return Me.columnKashikataRuikeiGokei
            End Get
        End Property

        Friend ReadOnly Property ZogenGokeiColumn() As DataColumn
            Get
                Return Me.columnZogenGokei
            End Get
        End Property

        ''' <summary>
        ''' Default property, so table(0) yields a typed row. The cast succeeds for rows this table
        ''' creates, because NewRowFromBuilder produces the typed class. An index outside 0 to Count
        ''' - 1 throws from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _
                                    C_ZaiShukeiOutputMeisaiRow
            Get
                Return CType(Me.Rows(index),  _
                                C_ZaiShukeiOutputMeisaiRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the base RowChanged, RowChanging, RowDeleted and RowDeleting
        ''' events. The overrides below raise them after the base events.
        ''' </summary>
        Public Event C_ZaiShukeiOutputMeisaiRowChanged As _
                            C_ZaiShukeiOutputMeisaiRowChangeEventHandler

        Public Event C_ZaiShukeiOutputMeisaiRowChanging As _
                            C_ZaiShukeiOutputMeisaiRowChangeEventHandler

        Public Event C_ZaiShukeiOutputMeisaiRowDeleted As _
                            C_ZaiShukeiOutputMeisaiRowChangeEventHandler

        Public Event C_ZaiShukeiOutputMeisaiRowDeleting As _
                            C_ZaiShukeiOutputMeisaiRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewC_ZaiShukeiOutputMeisaiRow. The base collection rejects a row that
        ''' already belongs to a table.
        ''' </summary>
        Public Overloads Sub AddC_ZaiShukeiOutputMeisaiRow(ByVal row As _
                                    C_ZaiShukeiOutputMeisaiRow)

            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call. Every parameter is a value type or String, so
        ''' this overload cannot leave a numeric cell DBNull; use the other overload with the
        ''' SetXNull methods when a null is needed.
        ''' </summary>
        Public Overloads Function AddC_ZaiShukeiOutputMeisaiRow( _
                            ByVal KamokuCode As Integer, _
                            ByVal HojoCode As String, _
                            ByVal KamokuHyojiName As String, _
                            ByVal HojoHyojiName As String, _
                            ByVal ZengetsuZandaka As Decimal, _
                            ByVal KarikataHasseiGaku As Decimal, _
                            ByVal KashikataHasseiGaku As Decimal, _
                            ByVal TogetsuZandaka As Decimal, _
                            ByVal TogetsuKoseihi As Decimal, _
                            ByVal KishuZandaka As Decimal, _
                            ByVal KishuKoseihi As Decimal, _
                            ByVal KarikataRuikei As Decimal, _
                            ByVal KashikataRuikei As Decimal, _
                            ByVal Zogen As Decimal, _
                            ByVal ZengetsuZandakaGokei As Decimal, _
                            ByVal KarikataHasseiGakuGokei As Decimal, _
                            ByVal KashikataHasseiGakuGokei As Decimal, _
                            ByVal TogetsuZandakaGokei As Decimal, _
                            ByVal TogetsuKoseihiGokei As Decimal, _
                            ByVal KishuZandakaGokei As Decimal, _
                            ByVal KishuKoseihiGokei As Decimal, _
                            ByVal KarikataRuikeiGokei As Decimal, _
                            ByVal KashikataRuikeiGokei As Decimal, _
                            ByVal ZogenGokei As Decimal _
                            ) As C_ZaiShukeiOutputMeisaiRow
            Dim rowC_ZaiShukeiOutputMeisaiRow As _
                     C_ZaiShukeiOutputMeisaiRow = _
                                       CType(Me.NewRow, _
                                             C_ZaiShukeiOutputMeisaiRow)
            ' ItemArray assigns by position, so the array must follow the column order of
            ' InitClass. Index 0 goes to KamokuCode, 4 to ZengetsuZandaka, 14 to
            ' ZengetsuZandakaGokei and 23 to ZogenGokei. Reordering the columns without reordering
            ' this array would put values in the wrong cells, or fail on the Int32 column.
            rowC_ZaiShukeiOutputMeisaiRow.ItemArray = New Object() {KamokuCode, HojoCode, KamokuHyojiName, HojoHyojiName, ZengetsuZandaka, KarikataHasseiGaku, KashikataHasseiGaku, TogetsuZandaka, TogetsuKoseihi, KishuZandaka, KishuKoseihi, KarikataRuikei, KashikataRuikei, Zogen, ZengetsuZandakaGokei, KarikataHasseiGakuGokei, KashikataHasseiGakuGokei, TogetsuZandakaGokei, TogetsuKoseihiGokei, KishuZandakaGokei, KishuKoseihiGokei, KarikataRuikeiGokei, KashikataRuikeiGokei, ZogenGokei}
            ' Adding raises RowChanging and RowChanged with DataRowAction.Add, which the overrides
            ' below turn into the typed events. Any constraint checks also happen at this point.
            Me.Rows.Add(rowC_ZaiShukeiOutputMeisaiRow)
            Return rowC_ZaiShukeiOutputMeisaiRow
        End Function

        ''' <summary>
        ''' Enumerates Rows directly, so For Each yields every row, including Deleted ones whose
        ''' field access throws DeletedRowInaccessibleException. Items come typed as Object and need
        ''' a cast to the row class.
        ''' </summary>
        Public Function GetEnumerator() As _
                                System.Collections.IEnumerator _
                                Implements System.Collections.IEnumerable.GetEnumerator

            Return Me.Rows.GetEnumerator

        End Function

        ''' <summary>
        ''' The base Clone copies the schema without rows. InitVars then binds the column fields to
        ''' the columns the clone actually holds.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As C_ZaiShukeiOutputMeisaiDataTable = CType(MyBase.Clone, C_ZaiShukeiOutputMeisaiDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets base operations such as Clone and Copy create this typed class rather than a plain
        ''' DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New C_ZaiShukeiOutputMeisaiDataTable()
        End Function

        ''' <summary>
        ''' Looks each column up by name. A column missing from the collection leaves its field
        ''' Nothing, and any typed row property on it then throws NullReferenceException. A column
        ''' renamed in InitClass needs the same rename here.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnKamokuCode = MyBase.Columns("KamokuCode")
            Me.columnHojoCode = MyBase.Columns("HojoCode")
            Me.columnKamokuHyojiName = MyBase.Columns("KamokuHyojiName")
            Me.columnHojoHyojiName = MyBase.Columns("HojoHyojiName")
            Me.columnZengetsuZandaka = MyBase.Columns("ZengetsuZandaka")
            Me.columnKarikataHasseiGaku = MyBase.Columns("KarikataHasseiGaku")
            Me.columnKashikataHasseiGaku = MyBase.Columns("KashikataHasseiGaku")
            Me.columnTogetsuZandaka = MyBase.Columns("TogetsuZandaka")
            Me.columnTogetsuKoseihi = MyBase.Columns("TogetsuKoseihi")
            Me.columnKishuZandaka = MyBase.Columns("KishuZandaka")
            Me.columnKishuKoseihi = MyBase.Columns("KishuKoseihi")
            Me.columnKarikataRuikei = MyBase.Columns("KarikataRuikei")
            Me.columnKashikataRuikei = MyBase.Columns("KashikataRuikei")
            Me.columnZogen = MyBase.Columns("Zogen")
            Me.columnZengetsuZandakaGokei = MyBase.Columns("ZengetsuZandakaGokei")
            Me.columnKarikataHasseiGakuGokei = MyBase.Columns("KarikataHasseiGakuGokei")
            Me.columnKashikataHasseiGakuGokei = MyBase.Columns("KashikataHasseiGakuGokei")
            Me.columnTogetsuZandakaGokei = MyBase.Columns("TogetsuZandakaGokei")
            Me.columnTogetsuKoseihiGokei = MyBase.Columns("TogetsuKoseihiGokei")
            Me.columnKishuZandakaGokei = MyBase.Columns("KishuZandakaGokei")
            Me.columnKishuKoseihiGokei = MyBase.Columns("KishuKoseihiGokei")
            Me.columnKarikataRuikeiGokei = MyBase.Columns("KarikataRuikeiGokei")
            Me.columnKashikataRuikeiGokei = MyBase.Columns("KashikataRuikeiGokei")
            Me.columnZogenGokei = MyBase.Columns("ZogenGokei")
        End Sub

        ''' <summary>
        ''' Creates the 24 columns in their fixed order, each mapped as an XML element with no
        ''' expression. None sets AllowDBNull to False or a default value, so a new row starts with
        ''' every cell DBNull.
        ''' </summary>
        Private Sub InitClass()
            ' KamokuCode is the only Int32 column. A value of another type assigned through the
            ' raw property goes through the column's conversion and is rejected if it cannot be
            ' converted.
            Me.columnKamokuCode = New DataColumn _
                                    ("KamokuCode", GetType(System.Int32), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCode)
            ' HojoCode is stored as a String, so a value such as "007" keeps its leading zeros.
            Me.columnHojoCode = New DataColumn _
                                    ("HojoCode", GetType(System.String), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoCode)
            Me.columnKamokuHyojiName = New DataColumn _
                                    ("KamokuHyojiName", GetType(System.String), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuHyojiName)
            Me.columnHojoHyojiName = New DataColumn _
                                    ("HojoHyojiName", GetType(System.String), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoHyojiName)
            ' All twenty remaining columns are Decimal. Decimal keeps exact base-10 amounts, so
            ' 0.1 plus 0.2 stored here sums to exactly 0.3.
            Me.columnZengetsuZandaka = New DataColumn _
                                    ("ZengetsuZandaka", GetType(System.Decimal), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZengetsuZandaka)
            Me.columnKarikataHasseiGaku = New DataColumn _
                                    ("KarikataHasseiGaku", GetType(System.Decimal), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku)
            Me.columnKashikataHasseiGaku = New DataColumn _
                                    ("KashikataHasseiGaku", GetType(System.Decimal), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku)
            Me.columnTogetsuZandaka = New DataColumn _
                                    ("TogetsuZandaka", GetType(System.Decimal), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuZandaka)
            Me.columnTogetsuKoseihi = New DataColumn _
                                    ("TogetsuKoseihi", GetType(System.Decimal), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuKoseihi)
            Me.columnKishuZandaka = New DataColumn _
                                    ("KishuZandaka", GetType(System.Decimal), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKishuZandaka)
            Me.columnKishuKoseihi = New DataColumn _
                                    ("KishuKoseihi", GetType(System.Decimal), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKishuKoseihi)
            Me.columnKarikataRuikei = New DataColumn _
                                    ("KarikataRuikei", GetType(System.Decimal), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataRuikei)
            Me.columnKashikataRuikei = New DataColumn _
                                    ("KashikataRuikei", GetType(System.Decimal), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataRuikei)
            Me.columnZogen = New DataColumn _
                                    ("Zogen", GetType(System.Decimal), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZogen)
            ' The Gokei columns start here. They are independent cells with no expression, so
            ' nothing in this table computes them from the columns above.
            Me.columnZengetsuZandakaGokei = New DataColumn _
                                    ("ZengetsuZandakaGokei", GetType(System.Decimal), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZengetsuZandakaGokei)
            Me.columnKarikataHasseiGakuGokei = New DataColumn _
                                    ("KarikataHasseiGakuGokei", GetType(System.Decimal), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGakuGokei)
            Me.columnKashikataHasseiGakuGokei = New DataColumn _
                                    ("KashikataHasseiGakuGokei", GetType(System.Decimal), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGakuGokei)
            Me.columnTogetsuZandakaGokei = New DataColumn _
                                    ("TogetsuZandakaGokei", GetType(System.Decimal), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuZandakaGokei)
            Me.columnTogetsuKoseihiGokei = New DataColumn _
                                    ("TogetsuKoseihiGokei", GetType(System.Decimal), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuKoseihiGokei)
            Me.columnKishuZandakaGokei = New DataColumn _
                                    ("KishuZandakaGokei", GetType(System.Decimal), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKishuZandakaGokei)
            Me.columnKishuKoseihiGokei = New DataColumn _
                                    ("KishuKoseihiGokei", GetType(System.Decimal), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKishuKoseihiGokei)
            Me.columnKarikataRuikeiGokei = New DataColumn _
                                    ("KarikataRuikeiGokei", GetType(System.Decimal), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataRuikeiGokei)
            Me.columnKashikataRuikeiGokei = New DataColumn _
                                    ("KashikataRuikeiGokei", GetType(System.Decimal), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataRuikeiGokei)
            Me.columnZogenGokei = New DataColumn _
                                    ("ZogenGokei", GetType(System.Decimal), _
                                     Nothing, _
                                     System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZogenGokei)
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with every cell DBNull. It joins the table only through
        ''' AddC_ZaiShukeiOutputMeisaiRow or Rows.Add.
        ''' </summary>
        Public Function NewC_ZaiShukeiOutputMeisaiRow() As _
                            C_ZaiShukeiOutputMeisaiRow
            Return CType(Me.NewRow,  C_ZaiShukeiOutputMeisaiRow)
        End Function

        ''' <summary>
        ''' Called by the base NewRow. This is why the casts in Item, NewC_ZaiShukeiOutputMeisaiRow
        ''' and the event overrides succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder( _
                            ByVal builder As DataRowBuilder) As DataRow
            Return New C_ZaiShukeiOutputMeisaiRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row class to use when it builds row arrays, so those arrays
        ''' hold the typed row.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(C_ZaiShukeiOutputMeisaiRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers see the change before typed
        ''' ones. Checking the event's backing field means the event-args object is built only when
        ''' a typed handler is attached.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiShukeiOutputMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiShukeiOutputMeisaiRowChanged(Me, New C_ZaiShukeiOutputMeisaiRowChangeEvent(CType(e.Row,  C_ZaiShukeiOutputMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs before the change is committed. An exception thrown by a typed handler propagates
        ''' to the code making the change, as with the base event.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiShukeiOutputMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShukeiOutputMeisaiRowChanging(Me, New C_ZaiShukeiOutputMeisaiRowChangeEvent(CType(e.Row,  C_ZaiShukeiOutputMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after a row has entered Deleted state. Reading its typed properties inside the
        ''' handler throws DeletedRowInaccessibleException, because only the original version
        ''' remains.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiShukeiOutputMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiShukeiOutputMeisaiRowDeleted(Me, New C_ZaiShukeiOutputMeisaiRowChangeEvent(CType(e.Row,  C_ZaiShukeiOutputMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before the row is marked Deleted, so its current values can still be read here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiShukeiOutputMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShukeiOutputMeisaiRowDeleting(Me, New C_ZaiShukeiOutputMeisaiRowChangeEvent(CType(e.Row,  C_ZaiShukeiOutputMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted. It drops out of Rows and leaves
        ''' no pending deletion for change tracking.
        ''' </summary>
        Public Sub RemoveC_ZaiShukeiOutputMeisaiRow(ByVal row As  _
                                    C_ZaiShukeiOutputMeisaiRow)

            Me.Rows.Remove(row)
        End Sub 

    End Class

    ''' <summary>
    ''' Typed row with two properties per column: an N-prefixed one returning the raw cell as
    ''' Object, DBNull included, and a typed one converting through NullReplace. Cells are addressed
    ''' by the column names held in the owning table's cached column fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiShukeiOutputMeisaiRow
        Inherits DataRow
        
        ''' <summary>
        ''' The owning typed table, cached once at construction. Every property depends on that
        ''' table's column fields being bound.
        ''' </summary>
        Private tableC_ZaiShukeiOutputMeisai As _
                            C_ZaiShukeiOutputMeisaiDataTable
        
        ''' <summary>
        ''' Rows are created only through the table's NewRowFromBuilder. The base constructor has
        ''' already set Me.Table, so the cast to the typed table succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiShukeiOutputMeisai = _
                    CType(Me.Table,  C_ZaiShukeiOutputMeisaiDataTable)
        End Sub

        ''' <summary>
        ''' Raw access. The getter returns DBNull.Value for an unset cell instead of converting it,
        ''' and the setter accepts DBNull.Value or any value the Int32 column can convert.
        ''' </summary>
        Public Property NKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.KamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Passes the cell through NullReplace.NInt. Only an InvalidCastException from that call is
        ''' wrapped in a StrongTypingException with a fixed message, keeping the original as the
        ''' inner exception; any other exception passes unchanged. Use IsKamokuCodeNull or
        ''' NKamokuCode to test for DBNull without depending on what NInt does with it.
        ''' </summary>
        Public Property KamokuCode() As Integer 
            Get
                Try 
                     Return NullReplace.NInt(Me(Me.tableC_ZaiShukeiOutputMeisai.KamokuCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The same raw pattern for a String column. Here DBNull.Value and an empty string are
        ''' different stored values.
        ''' </summary>
        Public Property NHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.HojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.HojoCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Converts through NullReplace.NStr, with the same InvalidCastException wrapping as
        ''' KamokuCode. The setter stores the string as given.
        ''' </summary>
        Public Property HojoCode() As String 
            Get
                Try 
                     Return NullReplace.NStr(Me(Me.tableC_ZaiShukeiOutputMeisai.HojoCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.HojoCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKamokuHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.KamokuHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KamokuHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property KamokuHyojiName() As String 
            Get
                Try 
                     Return NullReplace.NStr(Me(Me.tableC_ZaiShukeiOutputMeisai.KamokuHyojiNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KamokuHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHojoHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.HojoHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.HojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property HojoHyojiName() As String 
            Get
                Try 
                     Return NullReplace.NStr(Me(Me.tableC_ZaiShukeiOutputMeisai.HojoHyojiNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.HojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to the first Decimal column. The getter returns DBNull.Value for a
        ''' cell that was never set, which is the state of every cell in a row fresh from NewRow.
        ''' </summary>
        Public Property NZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.ZengetsuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.ZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal columns convert through NullReplace.NDec, with the same exception handling as
        ''' the other typed getters. All twenty Decimal properties below repeat this shape, with
        ''' only the column changed.
        ''' </summary>
        Public Property ZengetsuZandaka() As Decimal 
            Get
                Try 
                     Return NullReplace.NDec(Me(Me.tableC_ZaiShukeiOutputMeisai.ZengetsuZandakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.ZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKarikataHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.KarikataHasseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KarikataHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku() As Decimal 
            Get
                Try 
                     Return NullReplace.NDec(Me(Me.tableC_ZaiShukeiOutputMeisai.KarikataHasseiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KarikataHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.KashikataHasseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KashikataHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku() As Decimal 
            Get
                Try 
                     Return NullReplace.NDec(Me(Me.tableC_ZaiShukeiOutputMeisai.KashikataHasseiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KashikataHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NTogetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.TogetsuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.TogetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property TogetsuZandaka() As Decimal 
            Get
                Try 
                     Return NullReplace.NDec(Me(Me.tableC_ZaiShukeiOutputMeisai.TogetsuZandakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.TogetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property NTogetsuKoseihi() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.TogetsuKoseihiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.TogetsuKoseihiColumn.ColumnName) = value
            End Set
        End Property

        Public Property TogetsuKoseihi() As Decimal 
            Get
                Try 
                     Return NullReplace.NDec(Me(Me.tableC_ZaiShukeiOutputMeisai.TogetsuKoseihiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.TogetsuKoseihiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKishuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.KishuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KishuZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property KishuZandaka() As Decimal 
            Get
                Try 
                     Return NullReplace.NDec(Me(Me.tableC_ZaiShukeiOutputMeisai.KishuZandakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KishuZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKishuKoseihi() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.KishuKoseihiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KishuKoseihiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KishuKoseihi() As Decimal 
            Get
                Try 
                     Return NullReplace.NDec(Me(Me.tableC_ZaiShukeiOutputMeisai.KishuKoseihiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KishuKoseihiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKarikataRuikei() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.KarikataRuikeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KarikataRuikeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KarikataRuikei() As Decimal 
            Get
                Try 
                     Return NullReplace.NDec(Me(Me.tableC_ZaiShukeiOutputMeisai.KarikataRuikeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KarikataRuikeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataRuikei() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.KashikataRuikeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KashikataRuikeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataRuikei() As Decimal 
            Get
                Try 
                     Return NullReplace.NDec(Me(Me.tableC_ZaiShukeiOutputMeisai.KashikataRuikeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KashikataRuikeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZogen() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.ZogenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.ZogenColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Zogen is a stored value like the rest of the row. Changing KarikataRuikei or
        ''' KashikataRuikei does not update it.
        ''' </summary>
        Public Property Zogen() As Decimal 
            Get
                Try 
                     Return NullReplace.NDec(Me(Me.tableC_ZaiShukeiOutputMeisai.ZogenColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.ZogenColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The Gokei properties read and write only their own cells. Setting a per-row amount such
        ''' as ZengetsuZandaka leaves ZengetsuZandakaGokei unchanged.
        ''' </summary>
        Public Property NZengetsuZandakaGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.ZengetsuZandakaGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.ZengetsuZandakaGokeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZengetsuZandakaGokei() As Decimal 
            Get
                Try 
                     Return NullReplace.NDec(Me(Me.tableC_ZaiShukeiOutputMeisai.ZengetsuZandakaGokeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.ZengetsuZandakaGokeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKarikataHasseiGakuGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.KarikataHasseiGakuGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KarikataHasseiGakuGokeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGakuGokei() As Decimal 
            Get
                Try 
                     Return NullReplace.NDec(Me(Me.tableC_ZaiShukeiOutputMeisai.KarikataHasseiGakuGokeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KarikataHasseiGakuGokeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGakuGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.KashikataHasseiGakuGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KashikataHasseiGakuGokeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGakuGokei() As Decimal 
            Get
                Try 
                     Return NullReplace.NDec(Me(Me.tableC_ZaiShukeiOutputMeisai.KashikataHasseiGakuGokeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KashikataHasseiGakuGokeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NTogetsuZandakaGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.TogetsuZandakaGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.TogetsuZandakaGokeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property TogetsuZandakaGokei() As Decimal 
            Get
                Try 
                     Return NullReplace.NDec(Me(Me.tableC_ZaiShukeiOutputMeisai.TogetsuZandakaGokeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.TogetsuZandakaGokeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NTogetsuKoseihiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.TogetsuKoseihiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.TogetsuKoseihiGokeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property TogetsuKoseihiGokei() As Decimal 
            Get
                Try 
                     Return NullReplace.NDec(Me(Me.tableC_ZaiShukeiOutputMeisai.TogetsuKoseihiGokeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.TogetsuKoseihiGokeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKishuZandakaGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.KishuZandakaGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KishuZandakaGokeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KishuZandakaGokei() As Decimal 
            Get
                Try 
                     Return NullReplace.NDec(Me(Me.tableC_ZaiShukeiOutputMeisai.KishuZandakaGokeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KishuZandakaGokeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKishuKoseihiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.KishuKoseihiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KishuKoseihiGokeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KishuKoseihiGokei() As Decimal 
            Get
                Try 
                     Return NullReplace.NDec(Me(Me.tableC_ZaiShukeiOutputMeisai.KishuKoseihiGokeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KishuKoseihiGokeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKarikataRuikeiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.KarikataRuikeiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KarikataRuikeiGokeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KarikataRuikeiGokei() As Decimal 
            Get
                Try 
                     Return NullReplace.NDec(Me(Me.tableC_ZaiShukeiOutputMeisai.KarikataRuikeiGokeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KarikataRuikeiGokeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataRuikeiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.KashikataRuikeiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KashikataRuikeiGokeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataRuikeiGokei() As Decimal 
            Get
                Try 
                     Return NullReplace.NDec(Me(Me.tableC_ZaiShukeiOutputMeisai.KashikataRuikeiGokeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.KashikataRuikeiGokeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZogenGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShukeiOutputMeisai.ZogenGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.ZogenGokeiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The last typed property. Its column sits at index 23 in the ItemArray order.
        ''' </summary>
        Public Property ZogenGokei() As Decimal 
            Get
                Try 
                     Return NullReplace.NDec(Me(Me.tableC_ZaiShukeiOutputMeisai.ZogenGokeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShukeiOutputMeisai.ZogenGokeiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Checks for DBNull by column name without any conversion, and pairs with
        ''' SetKamokuCodeNull. Every column has such a pair, each following this shape.
        ''' </summary>
        Public Function IsKamokuCodeNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.KamokuCodeColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value, which the typed setter cannot do because it takes an Integer.
        ''' </summary>
        Public Sub SetKamokuCodeNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.KamokuCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHojoCodeNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.HojoCodeColumn.ColumnName)
        End Function

        ''' <summary>
        ''' For a String column DBNull differs from an empty string. IsHojoCodeNull returns True
        ''' only after this call, or when the cell was never set.
        ''' </summary>
        Public Sub SetHojoCodeNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.HojoCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKamokuHyojiNameNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.KamokuHyojiNameColumn.ColumnName)
        End Function

        Public Sub SetKamokuHyojiNameNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.KamokuHyojiNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHojoHyojiNameNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.HojoHyojiNameColumn.ColumnName)
        End Function

        Public Sub SetHojoHyojiNameNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.HojoHyojiNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZengetsuZandakaNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.ZengetsuZandakaColumn.ColumnName)
        End Function

        ''' <summary>
        ''' The Decimal setters cannot express a missing amount, so these SetNull methods are the
        ''' typed way to clear one. Zero is a stored value, not null.
        ''' </summary>
        Public Sub SetZengetsuZandakaNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.ZengetsuZandakaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGakuNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.KarikataHasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGakuNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.KarikataHasseiGakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGakuNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.KashikataHasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGakuNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.KashikataHasseiGakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTogetsuZandakaNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.TogetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetTogetsuZandakaNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.TogetsuZandakaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTogetsuKoseihiNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.TogetsuKoseihiColumn.ColumnName)
        End Function

        Public Sub SetTogetsuKoseihiNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.TogetsuKoseihiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKishuZandakaNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.KishuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKishuZandakaNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.KishuZandakaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKishuKoseihiNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.KishuKoseihiColumn.ColumnName)
        End Function

        Public Sub SetKishuKoseihiNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.KishuKoseihiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataRuikeiNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.KarikataRuikeiColumn.ColumnName)
        End Function

        Public Sub SetKarikataRuikeiNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.KarikataRuikeiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataRuikeiNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.KashikataRuikeiColumn.ColumnName)
        End Function

        Public Sub SetKashikataRuikeiNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.KashikataRuikeiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZogenNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.ZogenColumn.ColumnName)
        End Function

        Public Sub SetZogenNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.ZogenColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The same check for the Gokei columns. A row built by the parameterized
        ''' AddC_ZaiShukeiOutputMeisaiRow has none of these null unless they are cleared afterwards.
        ''' </summary>
        Public Function IsZengetsuZandakaGokeiNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.ZengetsuZandakaGokeiColumn.ColumnName)
        End Function

        Public Sub SetZengetsuZandakaGokeiNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.ZengetsuZandakaGokeiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGakuGokeiNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.KarikataHasseiGakuGokeiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGakuGokeiNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.KarikataHasseiGakuGokeiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGakuGokeiNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.KashikataHasseiGakuGokeiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGakuGokeiNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.KashikataHasseiGakuGokeiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTogetsuZandakaGokeiNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.TogetsuZandakaGokeiColumn.ColumnName)
        End Function

        Public Sub SetTogetsuZandakaGokeiNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.TogetsuZandakaGokeiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTogetsuKoseihiGokeiNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.TogetsuKoseihiGokeiColumn.ColumnName)
        End Function

        Public Sub SetTogetsuKoseihiGokeiNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.TogetsuKoseihiGokeiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKishuZandakaGokeiNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.KishuZandakaGokeiColumn.ColumnName)
        End Function

        Public Sub SetKishuZandakaGokeiNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.KishuZandakaGokeiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKishuKoseihiGokeiNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.KishuKoseihiGokeiColumn.ColumnName)
        End Function

        Public Sub SetKishuKoseihiGokeiNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.KishuKoseihiGokeiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataRuikeiGokeiNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.KarikataRuikeiGokeiColumn.ColumnName)
        End Function

        Public Sub SetKarikataRuikeiGokeiNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.KarikataRuikeiGokeiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataRuikeiGokeiNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.KashikataRuikeiGokeiColumn.ColumnName)
        End Function

        Public Sub SetKashikataRuikeiGokeiNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.KashikataRuikeiGokeiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZogenGokeiNull() As Boolean
             Return Me.IsNull(Me.tableC_ZaiShukeiOutputMeisai.ZogenGokeiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Once the row is in a table, clearing a cell raises RowChanging and RowChanged with
        ''' DataRowAction.Change, like any other cell write.
        ''' </summary>
        Public Sub SetZogenGokeiNull()
            Me(Me.tableC_ZaiShukeiOutputMeisai.ZogenGokeiColumn.ColumnName) = System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Carries the typed row and the DataRowAction for the typed row events. Both are fixed at
    ''' construction and read-only.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiShukeiOutputMeisaiRowChangeEvent
        Inherits EventArgs
        
        Private eventRow As C_ZaiShukeiOutputMeisaiRow

        Private eventAction As DataRowAction

        ''' <summary>
        ''' Built by the table's event overrides from the base event arguments, with e.Row cast to
        ''' the typed row.
        ''' </summary>
        Public Sub New(ByVal row As C_ZaiShukeiOutputMeisaiRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As C_ZaiShukeiOutputMeisaiRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The action arrives unchanged from the base event, for example Add, Change, Delete or
        ''' Commit, so handlers can branch on it.
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Signature shared by the four typed row events; sender is the table that raised the event.
    ''' </summary>
    Public Delegate Sub C_ZaiShukeiOutputMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiShukeiOutputMeisaiRowChangeEvent)

#End Region

End Class
