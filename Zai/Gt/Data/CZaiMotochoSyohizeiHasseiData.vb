' Holds the rows of one table, C_ZaiMotochoSyohizeiHassei, in a strongly typed DataSet: each row
' has an integer KamokuNaibuID, a string KamokuCode, an integer Tsukisuu and four Decimal amounts.
' The outer class owns the table and rebuilds it when constructed, when deserialized and when
' reading XML. The nested table class creates the seven columns and keeps them in fields. The
' nested row class reads and writes each column through those fields, and the event-args class
' passes a typed row to the table's typed events. Each path that replaces the table or its columns
' ends in InitVars, which finds the table and columns again by name, because the typed accessors
' depend on those cached fields.
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml

''' <summary>
''' 財務モジュール消費税発生データ
''' </summary>
<Serializable(),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.ComponentModel.DesignerCategory("code"),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class CZaiMotochoSyohizeiHasseiData
    Inherits DataSet

    ''' <summary>
    ''' 型データのID
    ''' </summary>
    ''' <remarks>
    ''' 本クラスの、型データのIDを表す定数。
    ''' </remarks>
    Public Const TypeDataSetId As String = "CZaiMotochoSyohizeiHasseiData"

    ''' <summary>
    ''' Cached reference to the typed table. InitClass or InitVars sets it, and InitVars sets it to
    ''' Nothing when no table of that name is left in Tables. The C_ZaiMotochoSyohizeiHassei
    ''' property returns this field without looking the table up again.
    ''' </summary>
    Private tableC_ZaiMotochoSyohizeiHassei As C_ZaiMotochoSyohizeiHasseiDataTable
    
    'コンストラクター
    Public Sub New()
        MyBase.New

        ' InitClass builds the default schema before the handlers are attached, so adding the
        ' table here does not run SchemaChanged.
        InitClass
        ' One handler serves both collections: removing a table or a relation makes SchemaChanged
        ' re-cache the table and column fields.
        Dim schemaChangedHandler As CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Binary deserialization constructor. The schema arrives as an XML string under the key
    ''' "XmlSchema". When it is present, the table and the DataSet settings follow that schema
    ''' instead of InitClass's defaults.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Only a table with this exact name becomes the typed table. The copy constructor
            ' takes its table-level settings but no columns; the Merge below supplies the columns.
            If (Not (ds.Tables("C_ZaiMotochoSyohizeiHassei")) Is Nothing) Then
                Tables.Add(New C_ZaiMotochoSyohizeiHasseiDataTable(ds.Tables("C_ZaiMotochoSyohizeiHassei")))
            End If
            ' DataSet-level settings come from the serialized schema here, so DataSetName can
            ' differ from TypeDataSetId after deserialization.
            DataSetName = ds.DataSetName
            Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Locale = ds.Locale
            CaseSensitive = ds.CaseSensitive
            EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, the Merge puts the schema's columns into the typed
            ' table already added under the same name, and adds any other tables as plain
            ' DataTables.
            Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' InitVars must come after the Merge, because the typed table's column fields can only
            ' be bound once its columns exist.
            InitVars
        Else
            ' With no schema string, the default schema is built as in the parameterless
            ' constructor.
            InitClass
        End If
        ' Row data is loaded only after the schema and the cached fields are in place.
        GetSerializationData(info, context)
        ' The handlers are attached last, so the table additions made during deserialization do
        ' not trigger SchemaChanged.
        Dim schemaChangedHandler As CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),  _
     System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property C_ZaiMotochoSyohizeiHassei() As C_ZaiMotochoSyohizeiHasseiDataTable
        Get
            ' Returns the cached field, not a lookup, so its value is whatever InitClass or the
            ' last InitVars stored, Nothing included.
            Return Me.tableC_ZaiMotochoSyohizeiHassei
        End Get
    End Property
    
    ''' <summary>
    ''' The cast holds because the base Clone creates an instance of the runtime type. InitVars then
    ''' binds the clone's cached fields to the table actually in the clone's collection.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As CZaiMotochoSyohizeiHasseiData = CType(MyBase.Clone, CZaiMotochoSyohizeiHasseiData)
        cln.InitVars
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False for tables and relations keeps them out of designer serialization; the
    ''' constructor recreates the table instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Rebuilds this DataSet from XML. Reset first clears the existing tables, so the table built
    ''' by the constructor is discarded. The rest follows the same order as the deserialization
    ''' constructor: copy settings, merge, then InitVars. If the XML has no table of that name,
    ''' InitVars leaves the cached field Nothing.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        Reset
        Dim ds As DataSet = New DataSet
        ' The XML is read into a plain DataSet, which takes both schema and rows from it, so the
        ' Merge below brings in data as well as columns.
        ds.ReadXml(reader)
        If (Not (ds.Tables("C_ZaiMotochoSyohizeiHassei")) Is Nothing) Then
            Tables.Add(New C_ZaiMotochoSyohizeiHasseiDataTable(ds.Tables("C_ZaiMotochoSyohizeiHassei")))
        End If
        DataSetName = ds.DataSetName
        Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Locale = ds.Locale
        CaseSensitive = ds.CaseSensitive
        EnforceConstraints = ds.EnforceConstraints
        Merge(ds, false, System.Data.MissingSchemaAction.Add)
        InitVars
    End Sub
    
    ''' <summary>
    ''' Produces the current schema as an XmlSchema object by writing it to memory and parsing it
    ''' back.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
        WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' The stream must be rewound after writing. Otherwise the reader would start at the end
        ' and XmlSchema.Read would find no content.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Re-caches the table field by name and, when the table is present, its column fields. It runs
    ''' after Clone, deserialization, XML reading and any table or relation removal. When the table
    ''' is absent the field becomes Nothing and the column step is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableC_ZaiMotochoSyohizeiHassei = CType(Tables("C_ZaiMotochoSyohizeiHassei"), C_ZaiMotochoSyohizeiHasseiDataTable)
        If (Not (Me.tableC_ZaiMotochoSyohizeiHassei) Is Nothing) Then
            Me.tableC_ZaiMotochoSyohizeiHassei.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Default schema: the DataSet is named TypeDataSetId, the culture is fixed to en-US instead of
    ''' the machine's culture, string comparisons ignore case and constraints are enforced.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = TypeDataSetId
        Prefix = ""
        Locale = New System.Globalization.CultureInfo("en-US")
        CaseSensitive = false
        EnforceConstraints = true
        ' The table's parameterless constructor creates its columns and sets its column fields, so
        ' this path needs no InitVars call.
        Me.tableC_ZaiMotochoSyohizeiHassei = New C_ZaiMotochoSyohizeiHasseiDataTable
        Tables.Add(Me.tableC_ZaiMotochoSyohizeiHassei)
    End Sub
    
    ''' <summary>
    ''' Keeps the typed table property out of designer serialization, matching
    ''' ShouldSerializeTables.
    ''' </summary>
    Private Function ShouldSerializeC_ZaiMotochoSyohizeiHassei() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only removals are handled. After one, InitVars refreshes the cached fields, and the table
    ''' field becomes Nothing if the typed table itself was removed. Additions and refreshes leave
    ''' the fields unchanged.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As CollectionChangeEventArgs)
        If (e.Action = CollectionChangeAction.Remove) Then
            InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Signature shared by the table's four typed row events. The argument carries the row already
    ''' cast to the typed row class.
    ''' </summary>
    Public Delegate Sub C_ZaiMotochoSyohizeiHasseiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiMotochoSyohizeiHasseiRowChangeEvent)
    
    ''' <summary>
    ''' Typed table with seven columns. Each column object is kept in a field so that row accessors
    ''' can reach its name. InitClass sets these fields when it creates the columns, and InitVars
    ''' sets them by finding existing columns by name.
    ''' </summary>
    <DebuggerStepThrough()>  _
    Public Class C_ZaiMotochoSyohizeiHasseiDataTable
        Inherits DataTable
        Implements IEnumerable
        
        ''' <summary>
        ''' The column fields are listed in the order InitClass adds the columns. The value array in
        ''' AddC_ZaiMotochoSyohizeiHasseiRow depends on that same order.
        ''' </summary>
        Private columnKamokuNaibuID As DataColumn
        
        Private columnKamokuCode As DataColumn
        
        Private columnTsukisuu As DataColumn
        
        Private columnKarikataKaribaraiShohizei As DataColumn
        
        Private columnKashikataKaribaraiShohizei As DataColumn
        
        Private columnKarikataKariukeShohizei As DataColumn
        
        Private columnKashikataKariukeShohizei As DataColumn
        
        ''' <summary>
        ''' Creates the table with its full column set. The DataSet's InitClass and this class's
        ''' CreateInstance use this constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("C_ZaiMotochoSyohizeiHassei")
            InitClass
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings, but no columns or rows, from a table read from a schema.
        ''' The callers shown add the columns later through Merge and then call InitVars. The source
        ''' table must belong to a DataSet, because its settings are compared with that DataSet's
        ''' settings.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrides its DataSet's value; otherwise they stay inherited. Locales are compared
            ' by name, so en-US against en-US counts as equal and is not copied.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, minimum capacity and display expression are copied without any comparison.
            Prefix = table.Prefix
            MinimumCapacity = table.MinimumCapacity
            DisplayExpression = table.DisplayExpression
        End Sub
        
        <System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked deleted until their changes are accepted.
                Return Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Friend column accessors used by the row class to get each column's name. Each returns
        ''' the column object last stored by InitClass or InitVars.
        ''' </summary>
        Friend ReadOnly Property KamokuNaibuIDColumn() As DataColumn
            Get
                Return Me.columnKamokuNaibuID
            End Get
        End Property
        
        Friend ReadOnly Property KamokuCodeColumn() As DataColumn
            Get
                Return Me.columnKamokuCode
            End Get
        End Property
        
        Friend ReadOnly Property TsukisuuColumn() As DataColumn
            Get
                Return Me.columnTsukisuu
            End Get
        End Property
        
        Friend ReadOnly Property KarikataKaribaraiShohizeiColumn() As DataColumn
            Get
                Return Me.columnKarikataKaribaraiShohizei
            End Get
        End Property
        
        Friend ReadOnly Property KashikataKaribaraiShohizeiColumn() As DataColumn
            Get
                Return Me.columnKashikataKaribaraiShohizei
            End Get
        End Property
        
        Friend ReadOnly Property KarikataKariukeShohizeiColumn() As DataColumn
            Get
                Return Me.columnKarikataKariukeShohizei
            End Get
        End Property
        
        Friend ReadOnly Property KashikataKariukeShohizeiColumn() As DataColumn
            Get
                Return Me.columnKashikataKariukeShohizei
            End Get
        End Property
        
        ''' <summary>
        ''' Looks rows up by position, from 0 to Count - 1. The cast holds because NewRowFromBuilder
        ''' makes each row of this table a typed row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiMotochoSyohizeiHasseiRow
            Get
                Return CType(Rows(index), C_ZaiMotochoSyohizeiHasseiRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed versions of the DataTable row events. The On... overrides below raise them after
        ''' the base events.
        ''' </summary>
        Public Event C_ZaiMotochoSyohizeiHasseiRowChanged As C_ZaiMotochoSyohizeiHasseiRowChangeEventHandler
        
        Public Event C_ZaiMotochoSyohizeiHasseiRowChanging As C_ZaiMotochoSyohizeiHasseiRowChangeEventHandler
        
        Public Event C_ZaiMotochoSyohizeiHasseiRowDeleted As C_ZaiMotochoSyohizeiHasseiRowChangeEventHandler
        
        Public Event C_ZaiMotochoSyohizeiHasseiRowDeleting As C_ZaiMotochoSyohizeiHasseiRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewC_ZaiMotochoSyohizeiHasseiRow and must not
        ''' already be in Rows.
        ''' </summary>
        Public Overloads Sub AddC_ZaiMotochoSyohizeiHasseiRow(ByVal row As C_ZaiMotochoSyohizeiHasseiRow)
            Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row and adds it in one call. Values are assigned by position, so the argument
        ''' order must match the column order from InitClass. For example, (5, "A01", 12, 100D, 0D,
        ''' 0D, 0D) gives KamokuNaibuID 5, KamokuCode "A01", Tsukisuu 12 and
        ''' KarikataKaribaraiShohizei 100, with 0 in the other three amounts.
        ''' </summary>
        Public Overloads Function AddC_ZaiMotochoSyohizeiHasseiRow(ByVal KamokuNaibuID As Integer, ByVal KamokuCode As String, ByVal Tsukisuu As Integer, ByVal KarikataKaribaraiShohizei As Decimal, ByVal KashikataKaribaraiShohizei As Decimal, ByVal KarikataKariukeShohizei As Decimal, ByVal KashikataKariukeShohizei As Decimal) As C_ZaiMotochoSyohizeiHasseiRow
            Dim rowC_ZaiMotochoSyohizeiHasseiRow As C_ZaiMotochoSyohizeiHasseiRow = CType(NewRow, C_ZaiMotochoSyohizeiHasseiRow)
            Dim columnValuesArray() As Object = New Object() {KamokuNaibuID, KamokuCode, Tsukisuu, KarikataKaribaraiShohizei, KashikataKaribaraiShohizei, KarikataKariukeShohizei, KashikataKariukeShohizei}
            rowC_ZaiMotochoSyohizeiHasseiRow.ItemArray = columnValuesArray
            Rows.Add(rowC_ZaiMotochoSyohizeiHasseiRow)
            Return rowC_ZaiMotochoSyohizeiHasseiRow
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, so a For Each over the table yields each row as Object, at runtime a
        ''' C_ZaiMotochoSyohizeiHasseiRow.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone creates the copy through CreateInstance, so the cast holds. InitVars then
        ''' binds the copy's column fields by name to the columns the copy holds.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As C_ZaiMotochoSyohizeiHasseiDataTable = CType(MyBase.Clone, C_ZaiMotochoSyohizeiHasseiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Makes base operations such as Clone produce the typed table rather than a plain
        ''' DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New C_ZaiMotochoSyohizeiHasseiDataTable
        End Function
        
        ''' <summary>
        ''' Finds each column by name. A name that is not present leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnKamokuNaibuID = Columns("KamokuNaibuID")
            Me.columnKamokuCode = Columns("KamokuCode")
            Me.columnTsukisuu = Columns("Tsukisuu")
            Me.columnKarikataKaribaraiShohizei = Columns("KarikataKaribaraiShohizei")
            Me.columnKashikataKaribaraiShohizei = Columns("KashikataKaribaraiShohizei")
            Me.columnKarikataKariukeShohizei = Columns("KarikataKariukeShohizei")
            Me.columnKashikataKariukeShohizei = Columns("KashikataKariukeShohizei")
        End Sub
        
        ''' <summary>
        ''' Creates the columns with their types: Integer for KamokuNaibuID and Tsukisuu, String for
        ''' KamokuCode and Decimal for the four Shohizei amounts. None has an expression, and all
        ''' map as XML elements.
        ''' </summary>
        Private Sub InitClass()
            Me.columnKamokuNaibuID = New DataColumn("KamokuNaibuID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKamokuNaibuID)
            Me.columnKamokuCode = New DataColumn("KamokuCode", GetType(String), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKamokuCode)
            Me.columnTsukisuu = New DataColumn("Tsukisuu", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnTsukisuu)
            Me.columnKarikataKaribaraiShohizei = New DataColumn("KarikataKaribaraiShohizei", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataKaribaraiShohizei)
            Me.columnKashikataKaribaraiShohizei = New DataColumn("KashikataKaribaraiShohizei", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataKaribaraiShohizei)
            Me.columnKarikataKariukeShohizei = New DataColumn("KarikataKariukeShohizei", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKarikataKariukeShohizei)
            Me.columnKashikataKariukeShohizei = New DataColumn("KashikataKariukeShohizei", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.columnKashikataKariukeShohizei)
        End Sub
        
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast holds. The new row stays detached
        ''' until it is added to Rows.
        ''' </summary>
        Public Function NewC_ZaiMotochoSyohizeiHasseiRow() As C_ZaiMotochoSyohizeiHasseiRow
            Return CType(NewRow, C_ZaiMotochoSyohizeiHasseiRow)
        End Function
        
        ''' <summary>
        ''' Makes each row this table creates, whether through NewRow or while loading data, a
        ''' C_ZaiMotochoSyohizeiHasseiRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New C_ZaiMotochoSyohizeiHasseiRow(builder)
        End Function
        
        ''' <summary>
        ''' Gives DataTable the typed row class to use when it allocates row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(C_ZaiMotochoSyohizeiHasseiRow)
        End Function
        
        ''' <summary>
        ''' The base event fires first, then the typed one. Checking the event's backing field skips
        ''' building the typed argument when no handler is attached. The Changing, Deleted and
        ''' Deleting overrides follow the same order.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiMotochoSyohizeiHasseiRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiMotochoSyohizeiHasseiRowChanged(Me, New C_ZaiMotochoSyohizeiHasseiRowChangeEvent(CType(e.Row, C_ZaiMotochoSyohizeiHasseiRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiMotochoSyohizeiHasseiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiMotochoSyohizeiHasseiRowChanging(Me, New C_ZaiMotochoSyohizeiHasseiRowChangeEvent(CType(e.Row, C_ZaiMotochoSyohizeiHasseiRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiMotochoSyohizeiHasseiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiMotochoSyohizeiHasseiRowDeleted(Me, New C_ZaiMotochoSyohizeiHasseiRowChangeEvent(CType(e.Row, C_ZaiMotochoSyohizeiHasseiRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiMotochoSyohizeiHasseiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiMotochoSyohizeiHasseiRowDeleting(Me, New C_ZaiMotochoSyohizeiHasseiRowChangeEvent(CType(e.Row, C_ZaiMotochoSyohizeiHasseiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from Rows at once instead of marking it deleted, so the table keeps no
        ''' deleted row for it.
        ''' </summary>
        Public Sub RemoveC_ZaiMotochoSyohizeiHasseiRow(ByVal row As C_ZaiMotochoSyohizeiHasseiRow)
            Rows.Remove(row)
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed row. Each of the seven columns has an N-prefixed Object property for the raw stored
    ''' value, DBNull included, a typed property that converts through NullReplace, and an IsXxxNull
    ''' and SetXxxNull pair.
    ''' </summary>
    <DebuggerStepThrough()>  _
    Public Class C_ZaiMotochoSyohizeiHasseiRow
        Inherits DataRow
        
        ''' <summary>
        ''' The owning typed table, cached once so that each accessor can reach the column fields.
        ''' </summary>
        Private tableC_ZaiMotochoSyohizeiHassei As C_ZaiMotochoSyohizeiHasseiDataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder sets Table, and the cast holds when the row comes from the typed table's
            ' NewRowFromBuilder.
            Me.tableC_ZaiMotochoSyohizeiHassei = CType(Table,C_ZaiMotochoSyohizeiHasseiDataTable)
        End Sub
        
        ''' <summary>
        ''' Raw access that skips conversion: the getter returns DBNull as stored, and the setter
        ''' takes any value the Integer column accepts.
        ''' </summary>
        Public Property NKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoSyohizeiHassei.KamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoSyohizeiHassei.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads convert the stored value through NullReplace.NInt. Any InvalidCastException is
        ''' rethrown as StrongTypingException with the original as the inner exception. Use
        ''' IsKamokuNaibuIDNull or NKamokuNaibuID to test for DBNull without converting.
        ''' </summary>
        Public Property KamokuNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoSyohizeiHassei.KamokuNaibuIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoSyohizeiHassei.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw counterpart of KamokuCode, with DBNull returned as it is stored.
        ''' </summary>
        Public Property NKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoSyohizeiHassei.KamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoSyohizeiHassei.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as KamokuNaibuID, converting through NullReplace.NStr.
        ''' </summary>
        Public Property KamokuCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoSyohizeiHassei.KamokuCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoSyohizeiHassei.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw counterpart of Tsukisuu, with no conversion in either direction.
        ''' </summary>
        Public Property NTsukisuu() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoSyohizeiHassei.TsukisuuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoSyohizeiHassei.TsukisuuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as KamokuNaibuID, converting through NullReplace.NInt.
        ''' </summary>
        Public Property Tsukisuu() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoSyohizeiHassei.TsukisuuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoSyohizeiHassei.TsukisuuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw counterparts of the four Decimal amounts follow this form: the stored object is read
        ''' or written unchanged.
        ''' </summary>
        Public Property NKarikataKaribaraiShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoSyohizeiHassei.KarikataKaribaraiShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoSyohizeiHassei.KarikataKaribaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' All four Decimal amounts follow this form: NullReplace.NDec on read, direct assignment
        ''' on write, and any InvalidCastException wrapped in StrongTypingException.
        ''' </summary>
        Public Property KarikataKaribaraiShohizei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiMotochoSyohizeiHassei.KarikataKaribaraiShohizeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoSyohizeiHassei.KarikataKaribaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataKaribaraiShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoSyohizeiHassei.KashikataKaribaraiShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoSyohizeiHassei.KashikataKaribaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataKaribaraiShohizei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiMotochoSyohizeiHassei.KashikataKaribaraiShohizeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoSyohizeiHassei.KashikataKaribaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataKariukeShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoSyohizeiHassei.KarikataKariukeShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoSyohizeiHassei.KarikataKariukeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataKariukeShohizei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiMotochoSyohizeiHassei.KarikataKariukeShohizeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoSyohizeiHassei.KarikataKariukeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataKariukeShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoSyohizeiHassei.KashikataKariukeShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoSyohizeiHassei.KashikataKariukeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataKariukeShohizei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiMotochoSyohizeiHassei.KashikataKariukeShohizeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoSyohizeiHassei.KashikataKariukeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each IsNull and SetNull pair works by column name. After SetXxxNull stores DBNull, the N
        ''' property returns DBNull, and the typed property returns whatever NullReplace makes of
        ''' it.
        ''' </summary>
        Public Function IsKamokuNaibuIDNull() As Boolean
            Return IsNull(Me.tableC_ZaiMotochoSyohizeiHassei.KamokuNaibuIDColumn.ColumnName)
        End Function
        
        Public Sub SetKamokuNaibuIDNull()
            Me(Me.tableC_ZaiMotochoSyohizeiHassei.KamokuNaibuIDColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKamokuCodeNull() As Boolean
            Return IsNull(Me.tableC_ZaiMotochoSyohizeiHassei.KamokuCodeColumn.ColumnName)
        End Function
        
        Public Sub SetKamokuCodeNull()
            Me(Me.tableC_ZaiMotochoSyohizeiHassei.KamokuCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsTsukisuuNull() As Boolean
            Return IsNull(Me.tableC_ZaiMotochoSyohizeiHassei.TsukisuuColumn.ColumnName)
        End Function
        
        Public Sub SetTsukisuuNull()
            Me(Me.tableC_ZaiMotochoSyohizeiHassei.TsukisuuColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataKaribaraiShohizeiNull() As Boolean
            Return IsNull(Me.tableC_ZaiMotochoSyohizeiHassei.KarikataKaribaraiShohizeiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataKaribaraiShohizeiNull()
            Me(Me.tableC_ZaiMotochoSyohizeiHassei.KarikataKaribaraiShohizeiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataKaribaraiShohizeiNull() As Boolean
            Return IsNull(Me.tableC_ZaiMotochoSyohizeiHassei.KashikataKaribaraiShohizeiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataKaribaraiShohizeiNull()
            Me(Me.tableC_ZaiMotochoSyohizeiHassei.KashikataKaribaraiShohizeiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataKariukeShohizeiNull() As Boolean
            Return IsNull(Me.tableC_ZaiMotochoSyohizeiHassei.KarikataKariukeShohizeiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataKariukeShohizeiNull()
            Me(Me.tableC_ZaiMotochoSyohizeiHassei.KarikataKariukeShohizeiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataKariukeShohizeiNull() As Boolean
            Return IsNull(Me.tableC_ZaiMotochoSyohizeiHassei.KashikataKariukeShohizeiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataKariukeShohizeiNull()
            Me(Me.tableC_ZaiMotochoSyohizeiHassei.KashikataKariukeShohizeiColumn.ColumnName) = System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event argument for the typed row events: the row as the typed class plus the DataRowAction
    ''' from the underlying DataTable event.
    ''' </summary>
    <DebuggerStepThrough()>  _
    Public Class C_ZaiMotochoSyohizeiHasseiRowChangeEvent
        Inherits EventArgs
        
        Private eventRow As C_ZaiMotochoSyohizeiHasseiRow
        
        Private eventAction As DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action unchanged; the Row and Action properties only read them
        ''' back.
        ''' </summary>
        Public Sub New(ByVal row As C_ZaiMotochoSyohizeiHasseiRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As C_ZaiMotochoSyohizeiHasseiRow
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
