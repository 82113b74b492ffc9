' Defines a typed DataSet holding one table, C_ZaiShiwakeDenpyoTempCount, of six columns (three
' strings and three integers), together with a typed row class, row-change event arguments and a
' handler delegate. The outer class creates the table or rebuilds it, and InitVars re-reads the
' table field from Tables whenever the schema is rebuilt by deserialization, ReadXml, Clone or a
' table removal. The table's own InitVars then re-reads its column fields by name. Rows reach
' their columns through the table reference cached when each row is built, so column fields must
' be bound before any typed row property is used. Typed getters route values through NullReplace
' and turn cast failures into StrongTypingException.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class CZaiShiwakeDenpyoTempCountData
    Inherits DataSet

    ''' <summary>
    ''' Doubles as the DataSetName that InitClass assigns, so a set built by the default constructor
    ''' is named after the class.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiShiwakeDenpyoTempCountData"

	''' <summary>
	''' Typed handle on the single table, refreshed by InitVars; it is Nothing after the table is
	''' removed or when a deserialized schema lacked a table of that name.
	''' </summary>
	Private tableC_ZaiShiwakeDenpyoTempCount As C_ZaiShiwakeDenpyoTempCountDataTable
	
    Public Sub New()
        MyBase.New()
        Me.InitClass()
        ' Handlers are attached only after InitClass has added the table, so building the set does
        ' not run SchemaChanged; from then on any removal from Tables or Relations re-binds the
        ' field.
        AddHandler MyBase.Tables.CollectionChanged, AddressOf SchemaChanged
        AddHandler MyBase.Relations.CollectionChanged, AddressOf SchemaChanged
    End Sub

    ''' <summary>
    ''' Rebuilds the set from serialized data: the stored schema string, when present, supplies the
    ''' table and dataset settings, and GetSerializationData then loads the rest of the payload.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If (Not strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table is created from the schema table's name and settings only; its
            ' columns arrive with the Merge below.
            If Not ds.Tables("C_ZaiShiwakeDenpyoTempCount") Is Nothing Then
                MyBase.Tables.Add(New C_ZaiShiwakeDenpyoTempCountDataTable(ds.Tables("C_ZaiShiwakeDenpyoTempCount")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add copies the schema-only
            ' set's columns into the already added typed table, matched by table name, before
            ' InitVars binds the column fields.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            ' Without a stored schema the default layout from InitClass is used.
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
        AddHandler MyBase.Tables.CollectionChanged, AddressOf SchemaChanged
        AddHandler MyBase.Relations.CollectionChanged, AddressOf SchemaChanged

    End Sub

	<System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
	Public ReadOnly Property C_ZaiShiwakeDenpyoTempCount() As C_ZaiShiwakeDenpyoTempCountDataTable
		Get
			Return Me.tableC_ZaiShiwakeDenpyoTempCount
		End Get
	End Property
	
	''' <summary>
	''' InitVars re-reads the clone's table and column fields from the clone's own collections, so
	''' its typed properties work.
	''' </summary>
	Public Overrides Function Clone() As DataSet
		Dim cln As CZaiShiwakeDenpyoTempCountData = CType(MyBase.Clone, CZaiShiwakeDenpyoTempCountData)
		cln.InitVars
		Return cln
	End Function
	
	''' <summary>
	''' Returning False keeps the Tables collection from being persisted as a member of its own.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function
	
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function
	
	''' <summary>
	''' Reset clears existing tables first; the incoming XML is then read into a plain DataSet and
	''' copied in by the same steps the serialization constructor uses.
	''' </summary>
	Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
		Me.Reset
		Dim ds As DataSet = New DataSet
		ds.ReadXml(reader)
		' If the XML holds no table of that name, no typed table is added, and InitVars leaves the
		' field Nothing.
		If (Not (ds.Tables("C_ZaiShiwakeDenpyoTempCount")) Is Nothing) Then
			MyBase.Tables.Add(New C_ZaiShiwakeDenpyoTempCountDataTable(ds.Tables("C_ZaiShiwakeDenpyoTempCount")))
		End If
		Me.DataSetName = ds.DataSetName
		Me.Prefix = ds.Prefix
		Me.Namespace = ds.Namespace
		Me.Locale = ds.Locale
		Me.CaseSensitive = ds.CaseSensitive
		Me.EnforceConstraints = ds.EnforceConstraints
		Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
		Me.InitVars
	End Sub
	
	''' <summary>
	''' Writes the schema to an in-memory stream and parses it back as an XmlSchema object.
	''' </summary>
	Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
		Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
		MyBase.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
		' Rewinding is required: after writing, the position sits at the end of the stream, and
		' XmlSchema.Read would find no content.
		stream.Position = 0
		Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
	End Function
	
	''' <summary>
	''' Re-reads typed references by name; the cast succeeds only when the table under that name is
	''' the typed table class or is absent, which gives Nothing.
	''' </summary>
	Friend Sub InitVars()
        Me.tableC_ZaiShiwakeDenpyoTempCount = CType(MyBase.Tables("C_ZaiShiwakeDenpyoTempCount"), C_ZaiShiwakeDenpyoTempCountDataTable)
		' Column fields are refreshed only when the table exists, so a missing table does not
		' cause a null reference here.
		If (Not (Me.tableC_ZaiShiwakeDenpyoTempCount) Is Nothing) Then
			Me.tableC_ZaiShiwakeDenpyoTempCount.InitVars
		End If
	End Sub
	
	''' <summary>
	''' Default layout for new instances: a fixed en-US locale, so formatting and comparisons do not
	''' follow the machine culture, case-insensitive comparisons and enforced constraints.
	''' </summary>
	Private Sub InitClass()
		Me.DataSetName = CZaiShiwakeDenpyoTempCountData.TypeDataSetId
		Me.Prefix = ""
		Me.Locale = New System.Globalization.CultureInfo("en-US")
		Me.CaseSensitive = False
		Me.EnforceConstraints = True
        Me.tableC_ZaiShiwakeDenpyoTempCount = New C_ZaiShiwakeDenpyoTempCountDataTable
		MyBase.Tables.Add(Me.tableC_ZaiShiwakeDenpyoTempCount)
	End Sub
	
	''' <summary>
	''' Returning False keeps the table property from being serialized as a member of its own.
	''' </summary>
	Private Function ShouldSerializeC_ZaiShiwakeDenpyoTempCount() As Boolean
		Return False
	End Function
	
	''' <summary>
	''' Only Remove actions trigger InitVars, so after a table is removed the cached field is
	''' re-read and becomes Nothing; additions leave the fields as they were.
	''' </summary>
	Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
		If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
			Me.InitVars
		End If
	End Sub
	
	''' <summary>
	''' Typed table with six columns. Its column fields are set either by InitClass, for new tables,
	''' or by InitVars, for tables whose columns came from elsewhere, such as Merge or Clone.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiShiwakeDenpyoTempCountDataTable
		Inherits DataTable
        Implements System.Collections.IEnumerable

		''' <summary>
		''' The column fields are the keys the row class uses for every property; they are Nothing
		''' until InitClass or InitVars runs.
		''' </summary>
		Private columnJimushoID As DataColumn

		Private columnNaibuID As DataColumn

		Private columnUserID As DataColumn

		Private columnUserName As DataColumn

		Private columnKakuteiDenpyoCount As DataColumn

		Private columnDenpyoCount As DataColumn

		Friend Sub New()
            MyBase.New("C_ZaiShiwakeDenpyoTempCount")
            Me.InitClass()
		End Sub
        ''' <summary>
        ''' Copies table-level settings only, never columns or rows; the source table must belong to
        ''' a DataSet, because its settings are compared with that set's.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the source
            ' set's; otherwise the table keeps inheriting them from the set it joins.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then _
                Me.CaseSensitive = table.CaseSensitive
            ' Locales are compared by their name strings, so two CultureInfo objects for the same
            ' culture count as equal.
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then _
                Me.Locale = table.Locale
            If table.Namespace <> table.DataSet.Namespace Then _
                Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

		''' <summary>
		''' Same as Rows.Count, so rows marked Deleted but not yet accepted are counted too.
		''' </summary>
		<System.ComponentModel.Browsable(False)> _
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

        Friend ReadOnly Property UserIDColumn() As DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property

        Friend ReadOnly Property UserNameColumn() As DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property

        Friend ReadOnly Property KakuteiDenpyoCountColumn() As DataColumn
            Get
                Return Me.columnKakuteiDenpyoCount
            End Get
        End Property

        Friend ReadOnly Property DenpyoCountColumn() As DataColumn
            Get
                Return Me.columnDenpyoCount
            End Get
        End Property

		''' <summary>
		''' Index runs from 0 to Count - 1; the cast relies on every row being the typed row class,
		''' which NewRowFromBuilder ensures for rows made by this table.
		''' </summary>
		Default Public ReadOnly Property Item(ByVal index As Integer) As C_ZaiShiwakeDenpyoTempCountRow
			Get
				Return CType(Me.Rows(index),C_ZaiShiwakeDenpyoTempCountRow)
			End Get
		End Property
		
		''' <summary>
		''' Typed counterparts of the base row events, raised by the On... overrides below after the
		''' base handlers run.
		''' </summary>
		Public Event C_ZaiShiwakeDenpyoTempCountRowChanged As C_ZaiShiwakeDenpyoTempCountRowChangeEventHandler
		
		Public Event C_ZaiShiwakeDenpyoTempCountRowChanging As C_ZaiShiwakeDenpyoTempCountRowChangeEventHandler
		
		Public Event C_ZaiShiwakeDenpyoTempCountRowDeleted As C_ZaiShiwakeDenpyoTempCountRowChangeEventHandler
		
		Public Event C_ZaiShiwakeDenpyoTempCountRowDeleting As C_ZaiShiwakeDenpyoTempCountRowChangeEventHandler
		
		''' <summary>
		''' The row should come from this table's NewRow; DataRowCollection rejects a row that
		''' already belongs to another table.
		''' </summary>
		Public Overloads Sub AddC_ZaiShiwakeDenpyoTempCountRow(ByVal row As C_ZaiShiwakeDenpyoTempCountRow)
			Me.Rows.Add(row)
		End Sub
		
        ''' <summary>
        ''' Values are placed by position in the column order set by InitClass; for example ("J1",
        ''' 5, "U1", "Name", 2, 7) fills JimushoID J1, NaibuID 5, UserID U1, UserName Name,
        ''' KakuteiDenpyoCount 2 and DenpyoCount 7.
        ''' </summary>
        Public Overloads Function AddC_ZaiShiwakeDenpyoTempCountRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal UserID As String, ByVal UserName As String, ByVal KakuteiDenpyoCount As Integer, ByVal DenpyoCount As Integer) As C_ZaiShiwakeDenpyoTempCountRow
            Dim rowC_ZaiShiwakeDenpyoTempCountRow As C_ZaiShiwakeDenpyoTempCountRow = CType(Me.NewRow, C_ZaiShiwakeDenpyoTempCountRow)
            ' Assigning ItemArray converts each value to its column type and throws if it cannot;
            ' the row is added to Rows only after all six values are set.
            rowC_ZaiShiwakeDenpyoTempCountRow.ItemArray = New Object() {JimushoID, NaibuID, UserID, UserName, KakuteiDenpyoCount, DenpyoCount}
            Me.Rows.Add(rowC_ZaiShiwakeDenpyoTempCountRow)
            Return rowC_ZaiShiwakeDenpyoTempCountRow
        End Function

		''' <summary>
		''' Enumeration yields rows as Object, so callers cast each one to the typed row.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		''' <summary>
		''' InitVars re-reads the copy's column fields from its own Columns collection by name.
		''' </summary>
		Public Overrides Function Clone() As DataTable
			Dim cln As C_ZaiShiwakeDenpyoTempCountDataTable = CType(MyBase.Clone,C_ZaiShiwakeDenpyoTempCountDataTable)
			cln.InitVars
			Return cln
		End Function
		
		''' <summary>
		''' Used by base DataTable operations such as Clone and Copy, so they produce the typed
		''' class instead of a plain DataTable.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
            Return New C_ZaiShiwakeDenpyoTempCountDataTable
		End Function
		
		''' <summary>
		''' Looking up a missing column by name yields Nothing, so a field stays Nothing when an
		''' incoming schema lacked that column.
		''' </summary>
		Friend Sub InitVars()
			Me.columnJimushoID = MyBase.Columns("JimushoID")
			Me.columnNaibuID = MyBase.Columns("NaibuID")
			Me.columnUserID = MyBase.Columns("UserID")
			Me.columnUserName = MyBase.Columns("UserName")
			Me.columnKakuteiDenpyoCount = MyBase.Columns("KakuteiDenpyoCount")
			Me.columnDenpyoCount = MyBase.Columns("DenpyoCount")
		End Sub
		
        ''' <summary>
        ''' Fixed layout for new tables; the add order sets the column positions that the ItemArray
        ''' in AddC_ZaiShiwakeDenpyoTempCountRow relies on. No column has an expression, and all
        ''' allow DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnJimushoID = New DataColumn("JimushoID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New DataColumn("NaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnUserID = New DataColumn("UserID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnUserName = New DataColumn("UserName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnKakuteiDenpyoCount = New DataColumn("KakuteiDenpyoCount", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuteiDenpyoCount)
            Me.columnDenpyoCount = New DataColumn("DenpyoCount", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoCount)
        End Sub

		Public Function NewC_ZaiShiwakeDenpyoTempCountRow() As C_ZaiShiwakeDenpyoTempCountRow
			Return CType(Me.NewRow,C_ZaiShiwakeDenpyoTempCountRow)
		End Function
		
		''' <summary>
		''' Called by the base NewRow, so every row this table creates is the typed row class, which
		''' the casts elsewhere depend on.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New C_ZaiShiwakeDenpyoTempCountRow(builder)
		End Function
		
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(C_ZaiShiwakeDenpyoTempCountRow)
		End Function
		
		''' <summary>
		''' Base handler first, then the typed event, raised only when it has subscribers; the
		''' ...Event field is the backing delegate VB creates for the event.
		''' </summary>
		Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			If (Not (Me.C_ZaiShiwakeDenpyoTempCountRowChangedEvent) Is Nothing) Then
				RaiseEvent C_ZaiShiwakeDenpyoTempCountRowChanged(Me, New C_ZaiShiwakeDenpyoTempCountRowChangeEvent(CType(e.Row,C_ZaiShiwakeDenpyoTempCountRow), e.Action))
			End If
		End Sub
		
		Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			If (Not (Me.C_ZaiShiwakeDenpyoTempCountRowChangingEvent) Is Nothing) Then
				RaiseEvent C_ZaiShiwakeDenpyoTempCountRowChanging(Me, New C_ZaiShiwakeDenpyoTempCountRowChangeEvent(CType(e.Row,C_ZaiShiwakeDenpyoTempCountRow), e.Action))
			End If
		End Sub
		
		''' <summary>
		''' Same pattern for deletion; by OnRowDeleted the row is in the Deleted state, so handlers
		''' reading it through typed properties get an exception.
		''' </summary>
		Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			If (Not (Me.C_ZaiShiwakeDenpyoTempCountRowDeletedEvent) Is Nothing) Then
				RaiseEvent C_ZaiShiwakeDenpyoTempCountRowDeleted(Me, New C_ZaiShiwakeDenpyoTempCountRowChangeEvent(CType(e.Row,C_ZaiShiwakeDenpyoTempCountRow), e.Action))
			End If
		End Sub
		
		Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			If (Not (Me.C_ZaiShiwakeDenpyoTempCountRowDeletingEvent) Is Nothing) Then
				RaiseEvent C_ZaiShiwakeDenpyoTempCountRowDeleting(Me, New C_ZaiShiwakeDenpyoTempCountRowChangeEvent(CType(e.Row,C_ZaiShiwakeDenpyoTempCountRow), e.Action))
			End If
		End Sub
		
		''' <summary>
		''' Rows.Remove detaches the row at once instead of only marking it Deleted, so no deleted
		''' row stays in the table.
		''' </summary>
		Public Sub RemoveC_ZaiShiwakeDenpyoTempCountRow(ByVal row As C_ZaiShiwakeDenpyoTempCountRow)
			Me.Rows.Remove(row)
		End Sub
		
	End Class
	
	'''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class C_ZaiShiwakeDenpyoTempCountRow
		Inherits DataRow
		
		''' <summary>
		''' Owning table, cached once at construction; every property reaches its column through it.
		''' </summary>
		Private tableC_ZaiShiwakeDenpyoTempCount As C_ZaiShiwakeDenpyoTempCountDataTable
		
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			Me.tableC_ZaiShiwakeDenpyoTempCount = CType(Me.Table,C_ZaiShiwakeDenpyoTempCountDataTable)
		End Sub
		
		''' <summary>
		''' N-prefixed properties read and write the raw column value as Object and return DBNull as
		''' it is; use them when DBNull must be seen or stored.
		''' </summary>
		Public Property NJimushoID() As System.Object
			Get
				Return Me(Me.tableC_ZaiShiwakeDenpyoTempCount.JimushoIDColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Object)
				Me(Me.tableC_ZaiShiwakeDenpyoTempCount.JimushoIDColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JimushoID() As String
            Get
                Try
                    ' The raw value, which may be DBNull, passes through NullReplace.NStr and is
                    ' then cast to String; any InvalidCastException in this step is rethrown as
                    ' StrongTypingException with the original as inner exception.
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiShiwakeDenpyoTempCount.JimushoIDColumn.ColumnName)),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiShiwakeDenpyoTempCount.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
		
		Public Property NNaibuID() As System.Object
			Get
				Return Me(Me.tableC_ZaiShiwakeDenpyoTempCount.NaibuIDColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Object)
				Me(Me.tableC_ZaiShiwakeDenpyoTempCount.NaibuIDColumn.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' The getter goes through NullReplace.NInt before the cast; the setter stores the Integer
		''' directly, so storing DBNull needs NNaibuID or SetNaibuIDNull.
		''' </summary>
		Public Property NaibuID() As Integer
			Get
				Try 
					Return CType(NullReplace.NInt(Me(Me.tableC_ZaiShiwakeDenpyoTempCount.NaibuIDColumn.ColumnName)),Integer)
				Catch e As System.InvalidCastException
					Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set(ByVal Value As Integer)
				Me(Me.tableC_ZaiShiwakeDenpyoTempCount.NaibuIDColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NUserID() As System.Object
			Get
				Return Me(Me.tableC_ZaiShiwakeDenpyoTempCount.UserIDColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Object)
				Me(Me.tableC_ZaiShiwakeDenpyoTempCount.UserIDColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property UserID() As String
            Get
                Try
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiShiwakeDenpyoTempCount.UserIDColumn.ColumnName)), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiShiwakeDenpyoTempCount.UserIDColumn.ColumnName) = value
            End Set
        End Property
		
		Public Property NUserName() As System.Object
			Get
				Return Me(Me.tableC_ZaiShiwakeDenpyoTempCount.UserNameColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Object)
				Me(Me.tableC_ZaiShiwakeDenpyoTempCount.UserNameColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property UserName() As String
            Get
                Try
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiShiwakeDenpyoTempCount.UserNameColumn.ColumnName)), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiShiwakeDenpyoTempCount.UserNameColumn.ColumnName) = value
            End Set
        End Property
		
		Public Property NKakuteiDenpyoCount() As System.Object
			Get
				Return Me(Me.tableC_ZaiShiwakeDenpyoTempCount.KakuteiDenpyoCountColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Object)
				Me(Me.tableC_ZaiShiwakeDenpyoTempCount.KakuteiDenpyoCountColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property KakuteiDenpyoCount() As Integer
            Get
                Try
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiShiwakeDenpyoTempCount.KakuteiDenpyoCountColumn.ColumnName)), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableC_ZaiShiwakeDenpyoTempCount.KakuteiDenpyoCountColumn.ColumnName) = value
            End Set
        End Property

		Public Property NDenpyoCount() As System.Object
			Get
				Return Me(Me.tableC_ZaiShiwakeDenpyoTempCount.DenpyoCountColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Object)
				Me(Me.tableC_ZaiShiwakeDenpyoTempCount.DenpyoCountColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property DenpyoCount() As Integer
			Get
				Try 
					Return CType(NullReplace.NInt(Me(Me.tableC_ZaiShiwakeDenpyoTempCount.DenpyoCountColumn.ColumnName)),Integer)
				Catch e As System.InvalidCastException
					Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set(ByVal Value As Integer)
				Me(Me.tableC_ZaiShiwakeDenpyoTempCount.DenpyoCountColumn.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Checks the current value for DBNull; call it before the typed getter when DBNull must be
		''' told apart from whatever NullReplace returns.
		''' </summary>
		Public Function IsJimushoIDNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiShiwakeDenpyoTempCount.JimushoIDColumn.ColumnName)
		End Function
		
		''' <summary>
		''' Writes DBNull into the column, which raises the table's row-change events like any other
		''' assignment.
		''' </summary>
		Public Sub SetJimushoIDNull()
			Me(Me.tableC_ZaiShiwakeDenpyoTempCount.JimushoIDColumn.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsNaibuIDNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiShiwakeDenpyoTempCount.NaibuIDColumn.ColumnName)
		End Function
		
		Public Sub SetNaibuIDNull()
			Me(Me.tableC_ZaiShiwakeDenpyoTempCount.NaibuIDColumn.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsUserIDNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiShiwakeDenpyoTempCount.UserIDColumn.ColumnName)
		End Function
		
		Public Sub SetUserIDNull()
			Me(Me.tableC_ZaiShiwakeDenpyoTempCount.UserIDColumn.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsUserNameNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiShiwakeDenpyoTempCount.UserNameColumn.ColumnName)
		End Function
		
		Public Sub SetUserNameNull()
			Me(Me.tableC_ZaiShiwakeDenpyoTempCount.UserNameColumn.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsKakuteiDenpyoCountNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiShiwakeDenpyoTempCount.KakuteiDenpyoCountColumn.ColumnName)
		End Function
		
		Public Sub SetKakuteiDenpyoCountNull()
			Me(Me.tableC_ZaiShiwakeDenpyoTempCount.KakuteiDenpyoCountColumn.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsDenpyoCountNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiShiwakeDenpyoTempCount.DenpyoCountColumn.ColumnName)
		End Function
		
		Public Sub SetDenpyoCountNull()
			Me(Me.tableC_ZaiShiwakeDenpyoTempCount.DenpyoCountColumn.ColumnName) = System.Convert.DBNull
		End Sub
	End Class
	
	'''<summary>
	'''Row event argument class
	'''</summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class C_ZaiShiwakeDenpyoTempCountRowChangeEvent
		Inherits EventArgs
		
		''' <summary>
		''' Row taken from the base event's e.Row, so it is the same object the base event reported.
		''' </summary>
		Private eventRow As C_ZaiShiwakeDenpyoTempCountRow
		
		Private eventAction As DataRowAction
		
		Public Sub New(ByVal row As C_ZaiShiwakeDenpyoTempCountRow, ByVal action As DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub
		
		Public ReadOnly Property Row() As C_ZaiShiwakeDenpyoTempCountRow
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
	''' Handler signature for the four typed row events; sender is the table that raised them.
	''' </summary>
	Public Delegate Sub C_ZaiShiwakeDenpyoTempCountRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiShiwakeDenpyoTempCountRowChangeEvent)
End Class
