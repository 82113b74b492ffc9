' Typed ADO.NET DataSet holding one table, M_ZaiBasicCheckControl, keyed on JimushoID plus
' CheckType, with typed row, column and event wrappers over the plain DataTable machinery. The
' outer DataSet either builds the table in InitClass or rebuilds it from an XML schema when
' deserialized. InitVars then binds the cached table and column fields by name. Every typed row
' accessor reaches its value through the table's column properties, so those fields must be bound
' before rows are used. Removing a table or relation re-runs InitVars through SchemaChanged, and
' Clone, ReadXmlSerializable and the deserializing constructor each end by calling InitVars.
Option Explicit On
Option Strict On

''' <summary>
''' Serializable lets the binary formatter use the protected deserializing constructor below, and
''' DebuggerStepThrough makes the debugger step over all members of this class.
''' </summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.Diagnostics.DebuggerStepThrough(), _
 Global.System.ComponentModel.ToolboxItem(True)> _
Public Class ZaiBasicCheckControlData
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' InitClass uses this as DataSetName, but both deserializing paths take the name from the
    ''' incoming schema instead, so an instance may carry a different name.
    ''' </summary>
    Public Const TypeDataSetId As String = "ZaiBasicCheckControlData"

    ''' <summary>
    ''' Cached reference to the table of that name in Tables. InitClass sets it and InitVars
    ''' refreshes it. It is Nothing whenever no table of that name is present.
    ''' </summary>
    Private tableM_ZaiBasicCheckControl As M_ZaiBasicCheckControlDataTable

    Public Sub New()
        MyBase.New()
        ' InitClass runs before the handlers are attached, so adding the table there does not call
        ' SchemaChanged. One handler instance serves both the Tables and Relations collections.
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    '''新しい Data Set インスタンスを、ISerializable インターフェイスの要求に従って逆シリアル化により初期化します。
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' A non-Nothing schema string takes the rebuild path. Otherwise InitClass builds the
        ' default table before the serialized data is read.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The typed table is added empty before the Merge, so Merge fills this typed instance
            ' rather than adding a plain DataTable under the same name.
            If (Not (ds.Tables("M_ZaiBasicCheckControl")) Is Nothing) Then
                MyBase.Tables.Add(New M_ZaiBasicCheckControlDataTable(ds.Tables("M_ZaiBasicCheckControl")))
            End If
            ' These dataset settings come from the schema, not from InitClass, so the en-US locale
            ' and case-insensitivity apply here only if the schema carries them.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge supply the columns and constraints that the table
            ' copy constructor never creates. InitVars must follow so the cached fields point at
            ' the merged columns.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Serialized row data is read only after the schema is in place, whichever branch ran
        ' above.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so the table additions made while rebuilding do not
        ' trigger SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property M_ZaiBasicCheckControl() As M_ZaiBasicCheckControlDataTable
        Get
            ' Returns Nothing if the table was removed or was absent from a deserialized schema.
            Return Me.tableM_ZaiBasicCheckControl
        End Get
    End Property

    '''現在のデータセットの構造をコピーする「クローン」にデータセットを作成します。
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies structure only, with no rows. InitVars then rebinds the field to
        ' the table held by the clone under that name, so it does not point into the source.
        Dim cln As ZaiBasicCheckControlData = CType(MyBase.Clone(), ZaiBasicCheckControlData)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False keeps the designer from writing out the Tables collection, because the
    ''' constructor recreates the table itself through InitClass.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returning False likewise keeps the designer from writing out the Relations collection.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Reset clears the current tables and relations, discarding the table built by InitClass.
        ' Until InitVars runs at the end, the cached field still points at that discarded table.
        Me.Reset()
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
        ' Schema and data are both read into a plain DataSet first. The typed table is then added
        ' empty so the Merge below fills it.
        ds.ReadXml(reader)
        If (Not (ds.Tables("M_ZaiBasicCheckControl")) Is Nothing) Then
            MyBase.Tables.Add(New M_ZaiBasicCheckControlDataTable(ds.Tables("M_ZaiBasicCheckControl")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
        Me.InitVars()
    End Sub

    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to memory and parsed back into an XmlSchema object.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Writing leaves the stream positioned at its end. Without the rewind, the reader would
        ' start past the schema and find nothing to read.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    Friend Sub InitVars()
        ' The table is looked up by name. CType of Nothing gives Nothing, so a missing table
        ' leaves the field Nothing and skips rebinding the columns.
        Me.tableM_ZaiBasicCheckControl = CType(MyBase.Tables("M_ZaiBasicCheckControl"), M_ZaiBasicCheckControlDataTable)
        If (Not (Me.tableM_ZaiBasicCheckControl) Is Nothing) Then
            Me.tableM_ZaiBasicCheckControl.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        ' Sets the default shape: en-US locale, case-insensitive comparison and enforced
        ' constraints. Under these settings, key lookups and the key constraint treat "ab" and
        ' "AB" as the same value.
        MyBase.DataSetName = ZaiBasicCheckControlData.TypeDataSetId
        MyBase.Prefix = ""
        MyBase.Locale = New Global.System.Globalization.CultureInfo("en-US")
        MyBase.CaseSensitive = False
        MyBase.EnforceConstraints = True
        Me.tableM_ZaiBasicCheckControl = New M_ZaiBasicCheckControlDataTable()
        MyBase.Tables.Add(Me.tableM_ZaiBasicCheckControl)
    End Sub

    ''' <summary>
    ''' Returning False keeps the designer from persisting the table property on its own.
    ''' </summary>
    Private Function ShouldSerializeM_ZaiBasicCheckControl() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Only removals rebind the fields, so a removed table leaves the cached field Nothing.
    ''' Additions do not update it until InitVars is called some other way.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove Then
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Signature for the four typed row events. The argument carries the row already cast to
    ''' M_ZaiBasicCheckControlRow.
    ''' </summary>
    Public Delegate Sub M_ZaiBasicCheckControlRowChangeEventHandler(ByVal sender As Object, ByVal e As M_ZaiBasicCheckControlRowChangeEvent)

    '''「M_ZaiBasicCheckControl」用の DataRows を表します。
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_ZaiBasicCheckControlDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields used by every typed accessor. InitClass creates them and InitVars rebinds
        ''' them by name, leaving any field Nothing if its column is missing.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        Private columnCheckType As Global.System.Data.DataColumn
        Private columnCheckName As Global.System.Data.DataColumn
        Private columnHasZenkihi As Global.System.Data.DataColumn
        Private columnHasKishuhi As Global.System.Data.DataColumn
        Private columnHasYosanTasseiritsu As Global.System.Data.DataColumn
        Private columnHasOneZenkihi As Global.System.Data.DataColumn
        Private columnRowVersion As Global.System.Data.DataColumn
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        Friend Sub New()
            MyBase.New("M_ZaiBasicCheckControl")
            ' Builds all ten columns and the composite key. The DataSet's InitClass and
            ' CreateInstance both use this constructor.
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from a schema-only table. No columns are created here,
        ''' so they arrive later through Merge, and the caller must then call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the source
            ' DataSet's values. Otherwise this table follows whatever DataSet it joins. The source
            ' table must belong to a DataSet, because table.DataSet is dereferenced.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names as strings, so "en-US" against "en-US" counts as
            ' equal even when the CultureInfo objects are different instances.
            If (table.Locale.ToString() <> table.DataSet.Locale.ToString()) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied unconditionally, whatever
            ' the DataSet holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' These column accessors are Friend so that rows in this assembly can resolve column
        ''' names. They return Nothing until InitClass or InitVars has run.
        ''' </summary>
        Friend ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property

        Friend ReadOnly Property CheckTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckType
            End Get
        End Property

        Friend ReadOnly Property CheckNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckName
            End Get
        End Property

        Friend ReadOnly Property HasZenkihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasZenkihi
            End Get
        End Property

        Friend ReadOnly Property HasKishuhiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasKishuhi
            End Get
        End Property

        Friend ReadOnly Property HasYosanTasseiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasYosanTasseiritsu
            End Get
        End Property

        Friend ReadOnly Property HasOneZenkihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasOneZenkihi
            End Get
        End Property

        Friend ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        Friend ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        Friend ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As M_ZaiBasicCheckControlRow
            Get
                ' The index is a position in Rows, not a key. An out-of-range index throws from
                ' the DataRowCollection, and the cast assumes rows were created by this table.
                Return CType(Me.Rows(index), M_ZaiBasicCheckControlRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events mirror the DataTable row events. They are raised from the
        ''' overrides further down, and only when a handler is attached.
        ''' </summary>
        Public Event M_ZaiBasicCheckControlRowChanged As M_ZaiBasicCheckControlRowChangeEventHandler

        Public Event M_ZaiBasicCheckControlRowChanging As M_ZaiBasicCheckControlRowChangeEventHandler

        Public Event M_ZaiBasicCheckControlRowDeleted As M_ZaiBasicCheckControlRowChangeEventHandler

        Public Event M_ZaiBasicCheckControlRowDeleting As M_ZaiBasicCheckControlRowChangeEventHandler

        Public Overloads Sub AddM_ZaiBasicCheckControlRow(ByVal row As M_ZaiBasicCheckControlRow)
            ' The row must come from NewM_ZaiBasicCheckControlRow on this table. Adding a row
            ' whose key duplicates an existing one throws, because constraints are enforced.
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddM_ZaiBasicCheckControlRow(ByVal JimushoID As String, ByVal CheckType As String, ByVal CheckName As String, ByVal HasZenkihi As Boolean, ByVal HasKishuhi As Boolean, ByVal HasYosanTasseiritsu As Boolean, ByVal HasOneZenkihi As Boolean, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_ZaiBasicCheckControlRow
            ' Creates a detached typed row, fills it positionally, then adds it.
            Dim rowM_ZaiBasicCheckControlRow As M_ZaiBasicCheckControlRow = CType(Me.NewRow(), M_ZaiBasicCheckControlRow)
            ' Values map by position to the column order set in InitClass. For example,
            ' ("J1","A","Name",True,False,False,True,ver,"u1",t) puts "J1" in JimushoID and t in
            ' LastUpdateTime. Reordering columns would silently shift every value.
            rowM_ZaiBasicCheckControlRow.ItemArray = New Object() {JimushoID, CheckType, CheckName, HasZenkihi, HasKishuhi, HasYosanTasseiritsu, HasOneZenkihi, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' Throws if JimushoID or CheckType is null, or if the pair already exists. Under the
            ' case-insensitive setting, ("j1","a") collides with an existing ("J1","A").
            Me.Rows.Add(rowM_ZaiBasicCheckControlRow)
            Return rowM_ZaiBasicCheckControlRow
        End Function

        Public Function FindByJimushoIDCheckType(ByVal JimushoID As String, ByVal CheckType As String) As M_ZaiBasicCheckControlRow
            ' Rows.Find uses the primary key set in InitClass, so the values must be given in key
            ' order: JimushoID, then CheckType. It returns Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {JimushoID, CheckType}), M_ZaiBasicCheckControlRow)
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows untyped, so each item must be cast to M_ZaiBasicCheckControlRow by
            ' the caller.
            Return Me.Rows.GetEnumerator()
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' After the base clone, InitVars rebinds the column fields to the clone's own columns
            ' by name, so they do not reference the source table's columns.
            Dim cln As M_ZaiBasicCheckControlDataTable = CType(MyBase.Clone(), M_ZaiBasicCheckControlDataTable)
            cln.InitVars()
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Cloning builds the new table through this method, so the copy is this typed class
            ' rather than a plain DataTable.
            Return New M_ZaiBasicCheckControlDataTable()
        End Function

        Friend Sub InitVars()
            ' Rebinds by name. Any column absent from a loaded schema leaves its field Nothing,
            ' and the row properties for it then fail with a null reference.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnCheckType = MyBase.Columns("CheckType")
            Me.columnCheckName = MyBase.Columns("CheckName")
            Me.columnHasZenkihi = MyBase.Columns("HasZenkihi")
            Me.columnHasKishuhi = MyBase.Columns("HasKishuhi")
            Me.columnHasYosanTasseiritsu = MyBase.Columns("HasYosanTasseiritsu")
            Me.columnHasOneZenkihi = MyBase.Columns("HasOneZenkihi")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub

        Private Sub InitClass()
            ' Column order here fixes the positional order used by ItemArray in
            ' AddM_ZaiBasicCheckControlRow.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnCheckType = New Global.System.Data.DataColumn("CheckType", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckType)
            Me.columnCheckName = New Global.System.Data.DataColumn("CheckName", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckName)
            Me.columnHasZenkihi = New Global.System.Data.DataColumn("HasZenkihi", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasZenkihi)
            Me.columnHasKishuhi = New Global.System.Data.DataColumn("HasKishuhi", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasKishuhi)
            Me.columnHasYosanTasseiritsu = New Global.System.Data.DataColumn("HasYosanTasseiritsu", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasYosanTasseiritsu)
            Me.columnHasOneZenkihi = New Global.System.Data.DataColumn("HasOneZenkihi", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasOneZenkihi)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The final True makes this unique constraint the primary key, which is what Rows.Find
            ' and FindByJimushoIDCheckType rely on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("ZaiBasicCheckControlDataKey1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnCheckType}, True))
            ' Both key columns reject DBNull, so a row missing either key value cannot be added.
            Me.columnJimushoID.AllowDBNull = False
            Me.columnCheckType.AllowDBNull = False
            ' RowVersion is marked read-only, so DataRow refuses edits to it on rows that already
            ' belong to the table.
            Me.columnRowVersion.ReadOnly = True
        End Sub

        Public Function NewM_ZaiBasicCheckControlRow() As M_ZaiBasicCheckControlRow
            ' Returns a detached row. It is not in the table until it is passed to
            ' AddM_ZaiBasicCheckControlRow or Rows.Add.
            Return CType(Me.NewRow(), M_ZaiBasicCheckControlRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow builds rows through this override, which makes every row of this table an
            ' M_ZaiBasicCheckControlRow and keeps the casts elsewhere valid.
            Return New M_ZaiBasicCheckControlRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_ZaiBasicCheckControlRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so the DataTable.RowChanged event fires before the
            ' typed one. The backing-field check skips building event arguments when no handler is
            ' attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.M_ZaiBasicCheckControlRowChangedEvent) Is Nothing) Then
                RaiseEvent M_ZaiBasicCheckControlRowChanged(Me, New M_ZaiBasicCheckControlRowChangeEvent(CType(e.Row, M_ZaiBasicCheckControlRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Handlers run before the change is committed. An exception thrown from a handler
            ' propagates out of the change that raised it.
            MyBase.OnRowChanging(e)
            If (Not (Me.M_ZaiBasicCheckControlRowChangingEvent) Is Nothing) Then
                RaiseEvent M_ZaiBasicCheckControlRowChanging(Me, New M_ZaiBasicCheckControlRowChangeEvent(CType(e.Row, M_ZaiBasicCheckControlRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By this point the row is marked deleted. Reading its current values in a handler
            ' throws DeletedRowInaccessibleException from DataRow.
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_ZaiBasicCheckControlRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_ZaiBasicCheckControlRowDeleted(Me, New M_ZaiBasicCheckControlRowChangeEvent(CType(e.Row, M_ZaiBasicCheckControlRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the row is marked deleted, so handlers can still read its current
            ' values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_ZaiBasicCheckControlRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_ZaiBasicCheckControlRowDeleting(Me, New M_ZaiBasicCheckControlRowChangeEvent(CType(e.Row, M_ZaiBasicCheckControlRow), e.Action))
            End If
        End Sub

        Public Sub RemoveM_ZaiBasicCheckControlRow(ByVal row As M_ZaiBasicCheckControlRow)
            ' Rows.Remove takes the row out entirely instead of marking it deleted, so no Deleted
            ' row remains to drive a later database delete.
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''「M_ZaiBasicCheckControlRow」の表されるデータ行
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_ZaiBasicCheckControlRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table cached at construction. Every property below reaches its column name
        ''' through it.
        ''' </summary>
        Private tableM_ZaiBasicCheckControl As M_ZaiBasicCheckControlDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' This cast assumes the row was built by M_ZaiBasicCheckControlDataTable, which
            ' NewRowFromBuilder ensures.
            Me.tableM_ZaiBasicCheckControl = CType(Me.Table, M_ZaiBasicCheckControlDataTable)
        End Sub

        ''' <summary>
        ''' The N-prefixed properties expose the raw stored Object, which may be DBNull. The typed
        ''' property beside each one converts that value.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me.Item(Me.tableM_ZaiBasicCheckControl.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_ZaiBasicCheckControl.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        Public Property JimushoID() As String
            Get
                ' Passes the raw value to NullReplace.NStr. Unlike CheckName, this getter has no
                ' try block, so any exception from that call propagates unchanged.
                Return Framework.Library.NullReplace.NStr(NJimushoID)
            End Get
            Set(ByVal value As String)
                Me.Item(Me.tableM_ZaiBasicCheckControl.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        Public Property NCheckType() As Object
            Get
                Return Me.Item(Me.tableM_ZaiBasicCheckControl.CheckTypeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_ZaiBasicCheckControl.CheckTypeColumn.ColumnName) = value
            End Set
        End Property
        Public Property CheckType() As String
            Get
                ' Same pattern as JimushoID: the raw key value is passed through NStr with no
                ' exception wrapping.
                Return Framework.Library.NullReplace.NStr(NCheckType)
            End Get
            Set(ByVal value As String)
                Me.Item(Me.tableM_ZaiBasicCheckControl.CheckTypeColumn.ColumnName) = value
            End Set
        End Property
        Public Property NCheckName() As Object
            Get
                Return Me.Item(Me.tableM_ZaiBasicCheckControl.CheckNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_ZaiBasicCheckControl.CheckNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property CheckName() As String
            Get
                ' Any InvalidCastException raised during the conversion is rethrown as
                ' StrongTypingException, with the original exception kept as the inner exception.
                Try
                    Return Framework.Library.NullReplace.NStr(NCheckName)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me.Item(Me.tableM_ZaiBasicCheckControl.CheckNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHasZenkihi() As Object
            Get
                Return Me.Item(Me.tableM_ZaiBasicCheckControl.HasZenkihiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_ZaiBasicCheckControl.HasZenkihiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HasZenkihi() As Boolean
            Get
                Try
                    ' Converts the raw value with NullReplace.NBool. An InvalidCastException from
                    ' that call is wrapped the same way as in CheckName.
                    Return Framework.Library.NullReplace.NBool(NHasZenkihi)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me.Item(Me.tableM_ZaiBasicCheckControl.HasZenkihiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHasKishuhi() As Object
            Get
                Return Me.Item(Me.tableM_ZaiBasicCheckControl.HasKishuhiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_ZaiBasicCheckControl.HasKishuhiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HasKishuhi() As Boolean
            Get
                Try
                    ' Same conversion and wrapping as HasZenkihi.
                    Return Framework.Library.NullReplace.NBool(NHasKishuhi)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me.Item(Me.tableM_ZaiBasicCheckControl.HasKishuhiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHasYosanTasseiritsu() As Object
            Get
                Return Me.Item(Me.tableM_ZaiBasicCheckControl.HasYosanTasseiritsuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_ZaiBasicCheckControl.HasYosanTasseiritsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property HasYosanTasseiritsu() As Boolean
            Get
                Try
                    ' Same conversion and wrapping as HasZenkihi.
                    Return Framework.Library.NullReplace.NBool(NHasYosanTasseiritsu)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me.Item(Me.tableM_ZaiBasicCheckControl.HasYosanTasseiritsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHasOneZenkihi() As Object
            Get
                Return Me.Item(Me.tableM_ZaiBasicCheckControl.HasOneZenkihiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_ZaiBasicCheckControl.HasOneZenkihiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HasOneZenkihi() As Boolean
            Get
                Try
                    ' Same conversion and wrapping as HasZenkihi.
                    Return Framework.Library.NullReplace.NBool(NHasOneZenkihi)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me.Item(Me.tableM_ZaiBasicCheckControl.HasOneZenkihiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me.Item(Me.tableM_ZaiBasicCheckControl.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_ZaiBasicCheckControl.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        Public Property RowVersion() As Byte()
            Get
                Try
                    ' A plain CType with no helper, so a DBNull value throws InvalidCastException,
                    ' which becomes StrongTypingException. Check IsRowVersionNull before reading.
                    Return CType(NRowVersion, Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                ' The column is read-only, so this assignment is refused once the row belongs to
                ' the table.
                Me.Item(Me.tableM_ZaiBasicCheckControl.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me.Item(Me.tableM_ZaiBasicCheckControl.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_ZaiBasicCheckControl.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try
                    ' Converts through NStr and wraps InvalidCastException as the other string
                    ' getters do.
                    Return Framework.Library.NullReplace.NStr(NLastUpdateUserID)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me.Item(Me.tableM_ZaiBasicCheckControl.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me.Item(Me.tableM_ZaiBasicCheckControl.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_ZaiBasicCheckControl.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try
                    ' Reads the column directly with CType. A DBNull value throws
                    ' InvalidCastException and surfaces as StrongTypingException, so call
                    ' IsLastUpdateTimeNull first.
                    Return CType(Me(Me.tableM_ZaiBasicCheckControl.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me.Item(Me.tableM_ZaiBasicCheckControl.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsCheckNameNull() As Boolean
            ' Every column except the two keys has an Is…Null and Set…Null pair. The keys have
            ' none because they do not allow DBNull.
            Return Me.IsNull(Me.tableM_ZaiBasicCheckControl.CheckNameColumn.ColumnName)
        End Function

        Public Sub SetCheckNameNull()
            ' Stores DBNull, after which the typed getters for this column go through their
            ' conversion helpers with a DBNull input.
            Me.Item(Me.tableM_ZaiBasicCheckControl.CheckNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHasZenkihiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBasicCheckControl.HasZenkihiColumn.ColumnName)
        End Function

        Public Sub SetHasZenkihiNull()
            Me.Item(Me.tableM_ZaiBasicCheckControl.HasZenkihiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHasKishuhiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBasicCheckControl.HasKishuhiColumn.ColumnName)
        End Function

        Public Sub SetHasKishuhiNull()
            Me.Item(Me.tableM_ZaiBasicCheckControl.HasKishuhiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHasYosanTasseiritsuNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBasicCheckControl.HasYosanTasseiritsuColumn.ColumnName)
        End Function

        Public Sub SetHasYosanTasseiritsuNull()
            Me.Item(Me.tableM_ZaiBasicCheckControl.HasYosanTasseiritsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHasOneZenkihiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBasicCheckControl.HasOneZenkihiColumn.ColumnName)
        End Function

        Public Sub SetHasOneZenkihiNull()
            Me.Item(Me.tableM_ZaiBasicCheckControl.HasOneZenkihiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBasicCheckControl.RowVersionColumn.ColumnName)
        End Function

        Public Sub SetRowVersionNull()
            ' Stores DBNull in the read-only RowVersion column, so it meets the same refusal as
            ' the RowVersion setter on rows already in the table.
            Me.Item(Me.tableM_ZaiBasicCheckControl.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBasicCheckControl.LastUpdateUserIDColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me.Item(Me.tableM_ZaiBasicCheckControl.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBasicCheckControl.LastUpdateTimeColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me.Item(Me.tableM_ZaiBasicCheckControl.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''M_ZaiBasicCheckControlRowChangeEvent 行が変更されたときに発生します。
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_ZaiBasicCheckControlRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Row and action are fixed at construction and exposed read-only to handlers.
        ''' </summary>
        Private eventRow As M_ZaiBasicCheckControlRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As M_ZaiBasicCheckControlRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As M_ZaiBasicCheckControlRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
