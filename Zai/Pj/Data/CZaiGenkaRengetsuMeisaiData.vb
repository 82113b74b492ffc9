' Defines a typed DataSet that holds a single table of twenty columns: two required Int32 columns,
' four String columns and fourteen Decimal columns. The outer class builds or rebuilds that table
' and keeps a private field pointing at it. It handles binary and XML deserialization by reading
' into a scratch DataSet and merging the result in. The nested table class creates the columns,
' caches them in fields and forwards base row events as typed events, while the nested row class
' reads and writes cells by column name through those cached columns. After any path that replaces
' tables or columns, InitVars must run so the cached fields match the live schema.
Imports System.ComponentModel
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' Serializable permits binary formatting through the SerializationInfo constructor below, and
''' DebuggerStepThrough makes the debugger step over this class's members instead of into them.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 ToolboxItem(True), _
 DebuggerStepThrough()> _
Public Class CZaiGenkaRengetsuMeisaiData
    Inherits DataSet

    ''' <summary>
    ''' Used as the DataSetName in InitClass only; a deserialized instance takes its name from the
    ''' incoming schema instead, so this is just the default.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiGenkaRengetsuMeisaiData"

    ''' <summary>
    ''' Cached reference to the single table, returned by the C_ZaiGenkaRengetsuMeisai property.
    ''' InitVars resets it, and it is Nothing after reading a schema that lacks this table or after
    ''' the table has been removed.
    ''' </summary>
    Private tableC_ZaiGenkaRengetsuMeisai As C_ZaiGenkaRengetsuMeisaiDataTable

    ''' <summary>
    ''' Builds the schema in code rather than from XML.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' InitClass runs before the handlers are attached; its Tables.Add would be ignored by
        ' SchemaChanged anyway, since that handler reacts only to removals.
        InitClass()
        ' One delegate watches both tables and relations, so removing either leads to InitVars
        ' rebinding the cached table field.
        Dim schemaChangedDelegate As System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedDelegate
        AddHandler Me.Relations.CollectionChanged, schemaChangedDelegate
    End Sub

    ''' <summary>
    ''' Binary deserialization constructor. The implicit parameterless base constructor runs first,
    ''' so the dataset starts empty; the schema is rebuilt from the "XmlSchema" entry and the rows
    ''' are restored afterwards by GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' GetValue throws SerializationException when the entry is absent, so the stream must
        ' carry an "XmlSchema" value; Nothing here means the entry exists but holds null.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ' Reads only the schema into a scratch DataSet, which supplies the table name, the
            ' columns and the dataset-level settings to copy.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' If the schema lacks the expected table, no typed table is added and InitVars later
            ' leaves the cached field Nothing, so the table property returns Nothing.
            If (Not (ds.Tables("C_ZaiGenkaRengetsuMeisai")) Is Nothing) Then
                ' The copying table constructor takes only table-level settings, not columns; the
                ' columns arrive through the Merge below.
                Me.Tables.Add(New C_ZaiGenkaRengetsuMeisaiDataTable(ds.Tables("C_ZaiGenkaRengetsuMeisai")))
            End If
            ' Settings are copied before Merge so the merged structure lands in a dataset already
            ' configured like the source schema.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, every column, table and
            ' constraint missing here is added, which fills in the columns of the empty typed
            ' table added above.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow Merge: before it the typed table has no columns, and every cached column
            ' field would be Nothing.
            Me.InitVars()
        Else
            ' Without a schema string the table is built in code, exactly as in the public
            ' constructor.
            Me.InitClass()
        End If
        ' Loads the serialized rows into the structure built above, so the schema steps have to
        ' come first.
        Me.GetSerializationData(info, context)
        ' Attached here as well because this constructor does not chain to the public one.
        Dim schemaChangedDelegate As System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedDelegate
        AddHandler Me.Relations.CollectionChanged, schemaChangedDelegate
    End Sub

    ''' <summary>
    ''' Hidden from property grids, while Content visibility tells a designer to serialize the
    ''' table's contents rather than the reference.
    ''' </summary>
    <BrowsableAttribute(False), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property C_ZaiGenkaRengetsuMeisai() As C_ZaiGenkaRengetsuMeisaiDataTable
        Get
            ' Returns the cached field, not a fresh lookup, so it is only current while InitVars
            ' has been run after each schema change.
            Return Me.tableC_ZaiGenkaRengetsuMeisai
        End Get
    End Property

    ''' <summary>
    ''' The cast succeeds because the base Clone creates an instance of this derived type; InitVars
    ''' then points the copy's cached fields at the table and columns inside the copy, looked up by
    ''' name.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As CZaiGenkaRengetsuMeisaiData = CType(MyBase.Clone(), CZaiGenkaRengetsuMeisaiData)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False for tables and relations keeps them from being persisted as separate
    ''' properties; the structure travels as schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' XML deserialization path. Reset clears the existing tables and relations first, so the
    ''' current typed table and its rows are discarded before the incoming document is read.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        Me.Reset()
        Dim ds As DataSet = New DataSet()
        ' ReadXml loads schema and data together into a scratch DataSet; the steps after it mirror
        ' the deserialization constructor.
        ds.ReadXml(reader)
        ' A document without a table of this name adds no typed table, and the cached field ends
        ' up Nothing.
        If (Not (ds.Tables("C_ZaiGenkaRengetsuMeisai")) Is Nothing) Then
            Me.Tables.Add(New C_ZaiGenkaRengetsuMeisaiDataTable(ds.Tables("C_ZaiGenkaRengetsuMeisai")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        ' Merging brings in both the missing columns and the rows of the scratch table.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        ' Rebinds the column fields only now, after Merge has created the columns.
        Me.InitVars()
    End Sub

    ''' <summary>
    ''' Supplies the schema for XML serialization by writing this dataset's own schema to memory and
    ''' parsing it back as an XmlSchema object.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As MemoryStream = New MemoryStream()
        ' A Nothing encoding makes XmlTextWriter write UTF-8.
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' Rewinds the stream; the writer left it at the end, where the reader would find nothing
        ' to parse.
        stream.Position = 0
        ' With a Nothing validation handler, schema errors surface as exceptions thrown from Read.
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Looks the table up by name rather than trusting the field, so the field is cleared when the
    ''' table is gone. The lookup depends on the table name fixed in both InitClass methods.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableC_ZaiGenkaRengetsuMeisai = CType(Me.Tables("C_ZaiGenkaRengetsuMeisai"), C_ZaiGenkaRengetsuMeisaiDataTable)
        ' Skips column binding when the table is missing, so the nested InitVars never runs on
        ' Nothing.
        If (Not (Me.tableC_ZaiGenkaRengetsuMeisai) Is Nothing) Then
            Me.tableC_ZaiGenkaRengetsuMeisai.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Code-built schema: dataset settings first, then the table, whose own constructor creates the
    ''' twenty columns.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' A fixed en-US culture makes string comparison and sorting in the table independent of
        ' the machine's culture.
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        ' False makes string comparisons in filters, sorts and unique checks ignore case.
        Me.CaseSensitive = False
        Me.EnforceConstraints = True
        Me.tableC_ZaiGenkaRengetsuMeisai = New C_ZaiGenkaRengetsuMeisaiDataTable()
        ' Adding the table to the collection is what lets the Tables lookup in InitVars find it
        ' later.
        Me.Tables.Add(Me.tableC_ZaiGenkaRengetsuMeisai)
    End Sub

#Region ".ignore"
    ''' <summary>
    ''' The ShouldSerialize prefix plus the property name is picked up by designers; returning False
    ''' keeps the table property out of designer-written code.
    ''' </summary>
    Private Function ShouldSerializeC_ZaiGenkaRengetsuMeisai() As Boolean
        Return False
    End Function
#End Region

    ''' <summary>
    ''' Runs for changes to both the Tables and the Relations collections.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals rebind; additions leave the cached field as is, so a table added later
        ' under the same name is not picked up until InitVars is called again.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Handler type shared by the four typed row events; the arguments carry the typed row and the
    ''' DataRowAction.
    ''' </summary>
    Public Delegate Sub C_ZaiGenkaRengetsuMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiGenkaRengetsuMeisaiRowChangeEvent)

    ''' <summary>
    ''' Typed DataTable. Its column fields are filled either by InitClass, which creates the
    ''' columns, or by InitVars, which finds existing columns by name; the row class reads them
    ''' through the Friend Column properties.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class C_ZaiGenkaRengetsuMeisaiDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One cached column per schema column, in the order InitClass adds them; the ItemArray in
        ''' AddC_ZaiGenkaRengetsuMeisaiRow relies on that order.
        ''' </summary>
        Private columnRenban As DataColumn
        Private columnRowNumber As DataColumn
        Private columnTotalRowKbn As DataColumn
        Private columnRowKbn As DataColumn
        Private columnBumonCode As DataColumn
        Private columnBumonName As DataColumn
        Private columnKurikoshiZan As DataColumn
        Private columnKingaku1 As DataColumn
        Private columnKingaku2 As DataColumn
        Private columnKingaku3 As DataColumn
        Private columnKingaku4 As DataColumn
        Private columnKingaku5 As DataColumn
        Private columnKingaku6 As DataColumn
        Private columnKingaku7 As DataColumn
        Private columnKingaku8 As DataColumn
        Private columnKingaku9 As DataColumn
        Private columnKingaku10 As DataColumn
        Private columnKingaku11 As DataColumn
        Private columnKingaku12 As DataColumn
        Private columnRuikei As DataColumn

        ''' <summary>
        ''' Used by the dataset's InitClass and by CreateInstance, and always creates all twenty
        ''' columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("C_ZaiGenkaRengetsuMeisai")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies table-level settings from a table read from XML but creates no columns; the
        ''' caller adds them with Merge and then calls InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' table must belong to a DataSet because table.DataSet is dereferenced. CaseSensitive,
            ' Locale and Namespace are copied only when they differ from the source dataset's, so
            ' when they match this table keeps inheriting from the dataset it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by name, so for example an en-US table in an en-US dataset
            ' skips the copy even when the two CultureInfo objects are distinct.
            If (table.Locale.ToString() <> table.DataSet.Locale.ToString()) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Rows.Count includes rows marked Deleted whose deletion has not been accepted yet.
        ''' </summary>
        <BrowsableAttribute(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' These Friend accessors hand the cached columns to the row class, which uses their
        ''' ColumnName on every cell access.
        ''' </summary>
        Friend ReadOnly Property RenbanColumn() As DataColumn
            Get
                Return Me.columnRenban
            End Get
        End Property

        Friend ReadOnly Property RowNumberColumn() As DataColumn
            Get
                Return Me.columnRowNumber
            End Get
        End Property

        Friend ReadOnly Property TotalRowKbnColumn() As DataColumn
            Get
                Return Me.columnTotalRowKbn
            End Get
        End Property

        Friend ReadOnly Property RowKbnColumn() As DataColumn
            Get
                Return Me.columnRowKbn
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

        Friend ReadOnly Property KurikoshiZanColumn() As DataColumn
            Get
                Return Me.columnKurikoshiZan
            End Get
        End Property

        Friend ReadOnly Property Kingaku1Column() As DataColumn
            Get
                Return Me.columnKingaku1
            End Get
        End Property

        Friend ReadOnly Property Kingaku2Column() As DataColumn
            Get
                Return Me.columnKingaku2
            End Get
        End Property

        Friend ReadOnly Property Kingaku3Column() As DataColumn
            Get
                Return Me.columnKingaku3
            End Get
        End Property

        Friend ReadOnly Property Kingaku4Column() As DataColumn
            Get
                Return Me.columnKingaku4
            End Get
        End Property

        Friend ReadOnly Property Kingaku5Column() As DataColumn
            Get
                Return Me.columnKingaku5
            End Get
        End Property

        Friend ReadOnly Property Kingaku6Column() As DataColumn
            Get
                Return Me.columnKingaku6
            End Get
        End Property

        Friend ReadOnly Property Kingaku7Column() As DataColumn
            Get
                Return Me.columnKingaku7
            End Get
        End Property

        Friend ReadOnly Property Kingaku8Column() As DataColumn
            Get
                Return Me.columnKingaku8
            End Get
        End Property

        Friend ReadOnly Property Kingaku9Column() As DataColumn
            Get
                Return Me.columnKingaku9
            End Get
        End Property

        Friend ReadOnly Property Kingaku10Column() As DataColumn
            Get
                Return Me.columnKingaku10
            End Get
        End Property

        Friend ReadOnly Property Kingaku11Column() As DataColumn
            Get
                Return Me.columnKingaku11
            End Get
        End Property

        Friend ReadOnly Property Kingaku12Column() As DataColumn
            Get
                Return Me.columnKingaku12
            End Get
        End Property

        Friend ReadOnly Property RuikeiColumn() As DataColumn
            Get
                Return Me.columnRuikei
            End Get
        End Property

        ''' <summary>
        ''' Positional access cast to the typed row; an index outside 0 to Count minus 1 throws from
        ''' Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiGenkaRengetsuMeisaiRow
            Get
                Return CType(Me.Rows(index), C_ZaiGenkaRengetsuMeisaiRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events are raised from the On overrides below, after the base class has
        ''' raised its untyped events.
        ''' </summary>
        Public Event C_ZaiGenkaRengetsuMeisaiRowChanged As C_ZaiGenkaRengetsuMeisaiRowChangeEventHandler

        Public Event C_ZaiGenkaRengetsuMeisaiRowChanging As C_ZaiGenkaRengetsuMeisaiRowChangeEventHandler

        Public Event C_ZaiGenkaRengetsuMeisaiRowDeleted As C_ZaiGenkaRengetsuMeisaiRowChangeEventHandler

        Public Event C_ZaiGenkaRengetsuMeisaiRowDeleting As C_ZaiGenkaRengetsuMeisaiRowChangeEventHandler

        ''' <summary>
        ''' Takes a row from NewC_ZaiGenkaRengetsuMeisaiRow; Rows.Add throws if the row already
        ''' belongs to a table or if Renban or RowNumber is still DBNull.
        ''' </summary>
        Public Overloads Sub AddC_ZaiGenkaRengetsuMeisaiRow(ByVal row As C_ZaiGenkaRengetsuMeisaiRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one step. Every Decimal cell receives a value here; to store
        ''' DBNull in one, call its SetNull method afterwards.
        ''' </summary>
        Public Overloads Function AddC_ZaiGenkaRengetsuMeisaiRow(ByVal Renban As Integer, ByVal RowNumber As Integer, ByVal TotalRowKbn As String, ByVal RowKbn As String, ByVal BumonCode As String, ByVal BumonName As String, ByVal KurikoshiZan As Decimal, ByVal Kingaku1 As Decimal, ByVal Kingaku2 As Decimal, ByVal Kingaku3 As Decimal, ByVal Kingaku4 As Decimal, ByVal Kingaku5 As Decimal, ByVal Kingaku6 As Decimal, ByVal Kingaku7 As Decimal, ByVal Kingaku8 As Decimal, ByVal Kingaku9 As Decimal, ByVal Kingaku10 As Decimal, ByVal Kingaku11 As Decimal, ByVal Kingaku12 As Decimal, ByVal Ruikei As Decimal) As C_ZaiGenkaRengetsuMeisaiRow
            Dim rowC_ZaiGenkaRengetsuMeisaiRow As C_ZaiGenkaRengetsuMeisaiRow = CType(Me.NewRow(), C_ZaiGenkaRengetsuMeisaiRow)
            ' Values are assigned by position: Renban at 0, RowNumber at 1, the four strings at 2
            ' to 5, KurikoshiZan at 6, Kingaku1 to Kingaku12 at 7 to 18 and Ruikei at 19.
            ' Reordering InitClass without changing this array puts values in the wrong cells or
            ' fails the type conversion.
            rowC_ZaiGenkaRengetsuMeisaiRow.ItemArray = New Object() {Renban, RowNumber, TotalRowKbn, RowKbn, BumonCode, BumonName, KurikoshiZan, Kingaku1, Kingaku2, Kingaku3, Kingaku4, Kingaku5, Kingaku6, Kingaku7, Kingaku8, Kingaku9, Kingaku10, Kingaku11, Kingaku12, Ruikei}
            ' Rows.Add raises RowChanging and RowChanged with action Add, which the typed events
            ' then forward.
            Me.Rows.Add(rowC_ZaiGenkaRengetsuMeisaiRow)
            Return rowC_ZaiGenkaRengetsuMeisaiRow
        End Function

        ''' <summary>
        ''' Enumerates the untyped Rows collection; each item is a typed row and can be cast to
        ''' C_ZaiGenkaRengetsuMeisaiRow.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance, which is why the cast succeeds;
        ''' InitVars then binds the copy's column fields by name.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As C_ZaiGenkaRengetsuMeisaiDataTable = CType(MyBase.Clone(), C_ZaiGenkaRengetsuMeisaiDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets base methods such as Clone produce this typed table instead of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New C_ZaiGenkaRengetsuMeisaiDataTable()
        End Function

        ''' <summary>
        ''' Rebinds every column field by name after columns were created elsewhere, as by Merge or
        ''' Clone. A missing name yields Nothing, and the matching row property then throws
        ''' NullReferenceException when it reads ColumnName.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnRenban = MyBase.Columns("Renban")
            Me.columnRowNumber = MyBase.Columns("RowNumber")
            Me.columnTotalRowKbn = MyBase.Columns("TotalRowKbn")
            Me.columnRowKbn = MyBase.Columns("RowKbn")
            Me.columnBumonCode = MyBase.Columns("BumonCode")
            Me.columnBumonName = MyBase.Columns("BumonName")
            Me.columnKurikoshiZan = MyBase.Columns("KurikoshiZan")
            Me.columnKingaku1 = MyBase.Columns("Kingaku1")
            Me.columnKingaku2 = MyBase.Columns("Kingaku2")
            Me.columnKingaku3 = MyBase.Columns("Kingaku3")
            Me.columnKingaku4 = MyBase.Columns("Kingaku4")
            Me.columnKingaku5 = MyBase.Columns("Kingaku5")
            Me.columnKingaku6 = MyBase.Columns("Kingaku6")
            Me.columnKingaku7 = MyBase.Columns("Kingaku7")
            Me.columnKingaku8 = MyBase.Columns("Kingaku8")
            Me.columnKingaku9 = MyBase.Columns("Kingaku9")
            Me.columnKingaku10 = MyBase.Columns("Kingaku10")
            Me.columnKingaku11 = MyBase.Columns("Kingaku11")
            Me.columnKingaku12 = MyBase.Columns("Kingaku12")
            Me.columnRuikei = MyBase.Columns("Ruikei")
        End Sub

        ''' <summary>
        ''' Creates the columns in fixed order: Renban and RowNumber as Int32, four String columns,
        ''' then KurikoshiZan, Kingaku1 to Kingaku12 and Ruikei as Decimal, all mapped as XML
        ''' elements.
        ''' </summary>
        Private Sub InitClass()
            ' The Nothing expression makes each column a stored value rather than a computed one.
            Me.columnRenban = New DataColumn("Renban", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenban)
            Me.columnRowNumber = New DataColumn("RowNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowNumber)
            Me.columnTotalRowKbn = New DataColumn("TotalRowKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalRowKbn)
            Me.columnRowKbn = New DataColumn("RowKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowKbn)
            Me.columnBumonCode = New DataColumn("BumonCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode)
            Me.columnBumonName = New DataColumn("BumonName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName)
            Me.columnKurikoshiZan = New DataColumn("KurikoshiZan", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKurikoshiZan)
            Me.columnKingaku1 = New DataColumn("Kingaku1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku1)
            Me.columnKingaku2 = New DataColumn("Kingaku2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku2)
            Me.columnKingaku3 = New DataColumn("Kingaku3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku3)
            Me.columnKingaku4 = New DataColumn("Kingaku4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku4)
            Me.columnKingaku5 = New DataColumn("Kingaku5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku5)
            Me.columnKingaku6 = New DataColumn("Kingaku6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku6)
            Me.columnKingaku7 = New DataColumn("Kingaku7", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku7)
            Me.columnKingaku8 = New DataColumn("Kingaku8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku8)
            Me.columnKingaku9 = New DataColumn("Kingaku9", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku9)
            Me.columnKingaku10 = New DataColumn("Kingaku10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku10)
            Me.columnKingaku11 = New DataColumn("Kingaku11", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku11)
            Me.columnKingaku12 = New DataColumn("Kingaku12", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku12)
            Me.columnRuikei = New DataColumn("Ruikei", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikei)
            ' Only Renban and RowNumber reject DBNull, and a row still holding DBNull there fails
            ' when added to the table. The other eighteen columns accept DBNull, which is why only
            ' they have IsNull and SetNull methods in the row class.
            Me.columnRenban.AllowDBNull = False
            Me.columnRowNumber.AllowDBNull = False
        End Sub

        ''' <summary>
        ''' Returns a detached typed row whose cells are all DBNull; it stays outside Rows until
        ''' passed to AddC_ZaiGenkaRengetsuMeisaiRow.
        ''' </summary>
        Public Function NewC_ZaiGenkaRengetsuMeisaiRow() As C_ZaiGenkaRengetsuMeisaiRow
            Return CType(Me.NewRow(), C_ZaiGenkaRengetsuMeisaiRow)
        End Function

        ''' <summary>
        ''' NewRow calls this, so every row this table creates is a C_ZaiGenkaRengetsuMeisaiRow and
        ''' the casts in Item and NewC_ZaiGenkaRengetsuMeisaiRow hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New C_ZaiGenkaRengetsuMeisaiRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class, so base methods that build row arrays, such as Select,
        ''' build arrays of this type.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(C_ZaiGenkaRengetsuMeisaiRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers are notified before the
        ''' typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Checking the backing delegate skips building event arguments when nobody has
            ' subscribed.
            If (Not (Me.C_ZaiGenkaRengetsuMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiGenkaRengetsuMeisaiRowChanged(Me, New C_ZaiGenkaRengetsuMeisaiRowChangeEvent(CType(e.Row, C_ZaiGenkaRengetsuMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same order as OnRowChanged: base event first, then the typed event with the same row and
        ''' action.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiGenkaRengetsuMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiGenkaRengetsuMeisaiRowChanging(Me, New C_ZaiGenkaRengetsuMeisaiRowChangeEvent(CType(e.Row, C_ZaiGenkaRengetsuMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' After Delete the row has no current version, so a handler here cannot read its values
        ''' through the typed properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiGenkaRengetsuMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiGenkaRengetsuMeisaiRowDeleted(Me, New C_ZaiGenkaRengetsuMeisaiRowChangeEvent(CType(e.Row, C_ZaiGenkaRengetsuMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before the deletion, while the row still holds its current values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiGenkaRengetsuMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiGenkaRengetsuMeisaiRowDeleting(Me, New C_ZaiGenkaRengetsuMeisaiRowChangeEvent(CType(e.Row, C_ZaiGenkaRengetsuMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it Deleted, so no pending
        ''' deletion is kept for later processing.
        ''' </summary>
        Public Sub RemoveC_ZaiGenkaRengetsuMeisaiRow(ByVal row As C_ZaiGenkaRengetsuMeisaiRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    ''' <summary>
    ''' Typed row. Each column has an N-prefixed Object property that passes the raw cell, DBNull
    ''' included, and a typed property that reads it through NullReplace; IsNull and SetNull pairs
    ''' exist only for the eighteen nullable columns.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class C_ZaiGenkaRengetsuMeisaiRow
        Inherits DataRow

        ''' <summary>
        ''' Owner table cached once from the builder; every property reaches its column through this
        ''' table's Column accessors.
        ''' </summary>
        Private tableC_ZaiGenkaRengetsuMeisai As C_ZaiGenkaRengetsuMeisaiDataTable

        ''' <summary>
        ''' Only the table's NewRowFromBuilder creates rows, so Me.Table is this typed table and the
        ''' cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiGenkaRengetsuMeisai = CType(Me.Table, C_ZaiGenkaRengetsuMeisaiDataTable)
        End Sub

        ''' <summary>
        ''' Raw Renban; the getter returns DBNull unchanged, and the setter accepts any object the
        ''' Int32 column can convert.
        ''' </summary>
        Public Property NRenban() As Object
            Get
                Return Me(Me.tableC_ZaiGenkaRengetsuMeisai.RenbanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.RenbanColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Renban; unlike the String and Decimal getters below, no InvalidCastException is
        ''' wrapped, so whatever NullReplace.NInt throws reaches the caller as is.
        ''' </summary>
        Public Property Renban() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableC_ZaiGenkaRengetsuMeisai.RenbanColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.RenbanColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw RowNumber; assigning DBNull to a row already in the table throws
        ''' NoNullAllowedException, since the column rejects DBNull.
        ''' </summary>
        Public Property NRowNumber() As Object
            Get
                Return Me(Me.tableC_ZaiGenkaRengetsuMeisai.RowNumberColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.RowNumberColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed RowNumber, read through NullReplace.NInt with the same unwrapped error behaviour
        ''' as Renban.
        ''' </summary>
        Public Property RowNumber() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableC_ZaiGenkaRengetsuMeisai.RowNumberColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.RowNumberColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw TotalRowKbn; use this or IsTotalRowKbnNull to tell DBNull apart from whatever
        ''' NullReplace.NStr returns for it.
        ''' </summary>
        Public Property NTotalRowKbn() As Object
            Get
                Return Me(Me.tableC_ZaiGenkaRengetsuMeisai.TotalRowKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.TotalRowKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property TotalRowKbn() As String
            Get
                ' An InvalidCastException from NullReplace.NStr is rethrown as
                ' StrongTypingException with the fixed message and the original as inner
                ' exception; other exception types pass through unchanged.
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiGenkaRengetsuMeisai.TotalRowKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the given String; to store DBNull use SetTotalRowKbnNull.
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.TotalRowKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw RowKbn, DBNull passed through unchanged in both directions.
        ''' </summary>
        Public Property NRowKbn() As Object
            Get
                Return Me(Me.tableC_ZaiGenkaRengetsuMeisai.RowKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.RowKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowKbn() As String
            Get
                ' Same wrapping as TotalRowKbn: only InvalidCastException becomes
                ' StrongTypingException.
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiGenkaRengetsuMeisai.RowKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.RowKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw BumonCode; IsBumonCodeNull gives the same DBNull test without exposing the object.
        ''' </summary>
        Public Property NBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiGenkaRengetsuMeisai.BumonCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.BumonCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property BumonCode() As String
            Get
                ' String read through NullReplace.NStr, with InvalidCastException turned into
                ' StrongTypingException.
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiGenkaRengetsuMeisai.BumonCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.BumonCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw BumonName, the last of the four String columns, at ItemArray index 5.
        ''' </summary>
        Public Property NBumonName() As Object
            Get
                Return Me(Me.tableC_ZaiGenkaRengetsuMeisai.BumonNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.BumonNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property BumonName() As String
            Get
                ' String read through NullReplace.NStr with the same exception wrapping as the
                ' other String getters.
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiGenkaRengetsuMeisai.BumonNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.BumonNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw KurikoshiZan, the first Decimal column, at ItemArray index 6.
        ''' </summary>
        Public Property NKurikoshiZan() As Object
            Get
                Return Me(Me.tableC_ZaiGenkaRengetsuMeisai.KurikoshiZanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.KurikoshiZanColumn.ColumnName) = value
            End Set
        End Property

        Public Property KurikoshiZan() As Decimal
            Get
                ' Decimal getters pass the raw cell to NullReplace.NDec and wrap only
                ' InvalidCastException as StrongTypingException.
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGenkaRengetsuMeisai.KurikoshiZanColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The setter always stores a Decimal value; SetKurikoshiZanNull is the only way
                ' here to return the cell to DBNull.
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.KurikoshiZanColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Kingaku1 at ItemArray index 7; each later Kingaku column sits one index higher, up
        ''' to Kingaku12 at 18.
        ''' </summary>
        Public Property NKingaku1() As Object
            Get
                Return Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Kingaku1 read through NullReplace.NDec; check IsKingaku1Null first when DBNull
        ''' must be told apart from a stored value.
        ''' </summary>
        Public Property Kingaku1() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Kingaku2, ItemArray index 8.
        ''' </summary>
        Public Property NKingaku2() As Object
            Get
                Return Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same NDec read and exception wrapping as Kingaku1.
        ''' </summary>
        Public Property Kingaku2() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Kingaku3, ItemArray index 9.
        ''' </summary>
        Public Property NKingaku3() As Object
            Get
                Return Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Kingaku3; the setter cannot store DBNull, use SetKingaku3Null for that.
        ''' </summary>
        Public Property Kingaku3() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku3Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Kingaku4, ItemArray index 10.
        ''' </summary>
        Public Property NKingaku4() As Object
            Get
                Return Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Kingaku4 read through NullReplace.NDec with InvalidCastException wrapped.
        ''' </summary>
        Public Property Kingaku4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Kingaku5, ItemArray index 11.
        ''' </summary>
        Public Property NKingaku5() As Object
            Get
                Return Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Kingaku5, same pattern as the other Decimal properties.
        ''' </summary>
        Public Property Kingaku5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Kingaku6, ItemArray index 12.
        ''' </summary>
        Public Property NKingaku6() As Object
            Get
                Return Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Kingaku6 read through NullReplace.NDec.
        ''' </summary>
        Public Property Kingaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Kingaku7, ItemArray index 13.
        ''' </summary>
        Public Property NKingaku7() As Object
            Get
                Return Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Kingaku7; only InvalidCastException is converted to StrongTypingException.
        ''' </summary>
        Public Property Kingaku7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Kingaku8, ItemArray index 14.
        ''' </summary>
        Public Property NKingaku8() As Object
            Get
                Return Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku8Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Kingaku8 read through NullReplace.NDec.
        ''' </summary>
        Public Property Kingaku8() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Kingaku9, ItemArray index 15.
        ''' </summary>
        Public Property NKingaku9() As Object
            Get
                Return Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku9Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Kingaku9, same NDec read and wrapping.
        ''' </summary>
        Public Property Kingaku9() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Kingaku10, ItemArray index 16.
        ''' </summary>
        Public Property NKingaku10() As Object
            Get
                Return Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku10Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku10Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Kingaku10 read through NullReplace.NDec.
        ''' </summary>
        Public Property Kingaku10() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku10Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Kingaku11, ItemArray index 17.
        ''' </summary>
        Public Property NKingaku11() As Object
            Get
                Return Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku11Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku11Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Kingaku11, same pattern as the other Kingaku properties.
        ''' </summary>
        Public Property Kingaku11() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku11Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Kingaku12, ItemArray index 18.
        ''' </summary>
        Public Property NKingaku12() As Object
            Get
                Return Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku12Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku12Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Kingaku12 read through NullReplace.NDec.
        ''' </summary>
        Public Property Kingaku12() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku12Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Ruikei, the last column, at ItemArray index 19.
        ''' </summary>
        Public Property NRuikei() As Object
            Get
                Return Me(Me.tableC_ZaiGenkaRengetsuMeisai.RuikeiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.RuikeiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Ruikei; like the other Decimal getters, any InvalidCastException from NDec becomes
        ''' StrongTypingException.
        ''' </summary>
        Public Property Ruikei() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGenkaRengetsuMeisai.RuikeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGenkaRengetsuMeisai.RuikeiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull reads the current version by column name, so on a row marked Deleted it throws
        ''' instead of returning a result.
        ''' </summary>
        Public Function IsTotalRowKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGenkaRengetsuMeisai.TotalRowKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Convert.DBNull is DBNull.Value; afterwards NTotalRowKbn returns DBNull and
        ''' IsTotalRowKbnNull returns True.
        ''' </summary>
        Public Sub SetTotalRowKbnNull()
            Me(Me.tableC_ZaiGenkaRengetsuMeisai.TotalRowKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for RowKbn without going through NullReplace.
        ''' </summary>
        Public Function IsRowKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGenkaRengetsuMeisai.RowKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in RowKbn, allowed because the column accepts it.
        ''' </summary>
        Public Sub SetRowKbnNull()
            Me(Me.tableC_ZaiGenkaRengetsuMeisai.RowKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for BumonCode by column name.
        ''' </summary>
        Public Function IsBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGenkaRengetsuMeisai.BumonCodeColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in BumonCode.
        ''' </summary>
        Public Sub SetBumonCodeNull()
            Me(Me.tableC_ZaiGenkaRengetsuMeisai.BumonCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for BumonName by column name.
        ''' </summary>
        Public Function IsBumonNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGenkaRengetsuMeisai.BumonNameColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in BumonName.
        ''' </summary>
        Public Sub SetBumonNameNull()
            Me(Me.tableC_ZaiGenkaRengetsuMeisai.BumonNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for KurikoshiZan, the only way to tell DBNull from a stored value without
        ''' the raw property.
        ''' </summary>
        Public Function IsKurikoshiZanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGenkaRengetsuMeisai.KurikoshiZanColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Returns KurikoshiZan to DBNull, which the Decimal setter cannot do.
        ''' </summary>
        Public Sub SetKurikoshiZanNull()
            Me(Me.tableC_ZaiGenkaRengetsuMeisai.KurikoshiZanColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for Kingaku1; the Kingaku pairs below follow the same pattern up to
        ''' Kingaku12.
        ''' </summary>
        Public Function IsKingaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku1Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in Kingaku1.
        ''' </summary>
        Public Sub SetKingaku1Null()
            Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku1Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for Kingaku2.
        ''' </summary>
        Public Function IsKingaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku2Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in Kingaku2.
        ''' </summary>
        Public Sub SetKingaku2Null()
            Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku2Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for Kingaku3.
        ''' </summary>
        Public Function IsKingaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku3Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in Kingaku3.
        ''' </summary>
        Public Sub SetKingaku3Null()
            Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku3Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for Kingaku4.
        ''' </summary>
        Public Function IsKingaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku4Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in Kingaku4.
        ''' </summary>
        Public Sub SetKingaku4Null()
            Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku4Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for Kingaku5.
        ''' </summary>
        Public Function IsKingaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku5Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in Kingaku5.
        ''' </summary>
        Public Sub SetKingaku5Null()
            Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku5Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for Kingaku6.
        ''' </summary>
        Public Function IsKingaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku6Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in Kingaku6.
        ''' </summary>
        Public Sub SetKingaku6Null()
            Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku6Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for Kingaku7.
        ''' </summary>
        Public Function IsKingaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku7Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in Kingaku7.
        ''' </summary>
        Public Sub SetKingaku7Null()
            Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku7Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for Kingaku8.
        ''' </summary>
        Public Function IsKingaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku8Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in Kingaku8.
        ''' </summary>
        Public Sub SetKingaku8Null()
            Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku8Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for Kingaku9.
        ''' </summary>
        Public Function IsKingaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku9Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in Kingaku9.
        ''' </summary>
        Public Sub SetKingaku9Null()
            Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku9Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for Kingaku10.
        ''' </summary>
        Public Function IsKingaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku10Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in Kingaku10.
        ''' </summary>
        Public Sub SetKingaku10Null()
            Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku10Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for Kingaku11.
        ''' </summary>
        Public Function IsKingaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku11Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in Kingaku11.
        ''' </summary>
        Public Sub SetKingaku11Null()
            Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku11Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for Kingaku12.
        ''' </summary>
        Public Function IsKingaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku12Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in Kingaku12.
        ''' </summary>
        Public Sub SetKingaku12Null()
            Me(Me.tableC_ZaiGenkaRengetsuMeisai.Kingaku12Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for Ruikei.
        ''' </summary>
        Public Function IsRuikeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGenkaRengetsuMeisai.RuikeiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in Ruikei; no such method exists for Renban or RowNumber, which reject
        ''' DBNull.
        ''' </summary>
        Public Sub SetRuikeiNull()
            Me(Me.tableC_ZaiGenkaRengetsuMeisai.RuikeiColumn.ColumnName) = System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event arguments for the typed row events, carrying the base event's row cast to the typed
    ''' class together with its DataRowAction.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class C_ZaiGenkaRengetsuMeisaiRowChangeEvent
        Inherits EventArgs

        Private eventRow As C_ZaiGenkaRengetsuMeisaiRow

        Private eventAction As DataRowAction

        ''' <summary>
        ''' Both values are fixed at construction and only exposed read-only.
        ''' </summary>
        Public Sub New(ByVal row As C_ZaiGenkaRengetsuMeisaiRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As C_ZaiGenkaRengetsuMeisaiRow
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
