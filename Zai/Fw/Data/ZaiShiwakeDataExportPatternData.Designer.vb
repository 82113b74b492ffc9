Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

<Serializable(), _
 System.ComponentModel.DesignerCategory("code"), _
 System.ComponentModel.ToolboxItem(True), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ZaiShiwakeDataExportPatternData
    Inherits System.Data.DataSet

    Public Const TypeDataSetId As String = "ZaiShiwakeDataExportPatternData"

    Private tableM_ZaiShiwakeDataExportPattern As M_ZaiShiwakeDataExportPatternDataTable

    Public Sub New()
        MyBase.New()
        InitClass()
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String
        strSchema = info.GetValue("XmlSchema", GetType(String))

        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            If Not (ds.Tables("M_ZaiShiwakeDataExportPattern") Is Nothing) Then
                Tables.Add(New M_ZaiShiwakeDataExportPatternDataTable(ds.Tables("M_ZaiShiwakeDataExportPattern")))
            End If

            DataSetName = ds.DataSetName
            Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Locale = ds.Locale
            CaseSensitive = ds.CaseSensitive
            EnforceConstraints = ds.EnforceConstraints
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If

        GetSerializationData(info, context)

        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property M_ZaiShiwakeDataExportPattern() As M_ZaiShiwakeDataExportPatternDataTable
        Get
            Return tableM_ZaiShiwakeDataExportPattern
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ZaiShiwakeDataExportPatternData = CType(MyBase.Clone(), ZaiShiwakeDataExportPatternData)
        cln.InitVars()
        Return cln
    End Function

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Xml.XmlReader)
        Reset()
        Dim ds As DataSet = New DataSet()
        ds.ReadXml(reader)

        If Not (ds.Tables("M_ZaiShiwakeDataExportPattern") Is Nothing) Then
            Tables.Add(New M_ZaiShiwakeDataExportPatternDataTable(ds.Tables("M_ZaiShiwakeDataExportPattern")))
        End If

        DataSetName = ds.DataSetName
        Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Locale = ds.Locale
        CaseSensitive = ds.CaseSensitive
        EnforceConstraints = ds.EnforceConstraints
        Merge(ds, False, System.Data.MissingSchemaAction.Add)
        InitVars()
    End Sub

    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        WriteXmlSchema(New Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New Xml.XmlTextReader(stream), Nothing)
    End Function

    Friend Sub InitVars()
        tableM_ZaiShiwakeDataExportPattern = CType(Tables("M_ZaiShiwakeDataExportPattern"), M_ZaiShiwakeDataExportPatternDataTable)

        If Not (tableM_ZaiShiwakeDataExportPattern Is Nothing) Then
            tableM_ZaiShiwakeDataExportPattern.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        DataSetName = TypeDataSetId
        Prefix = ""
        Locale = New System.Globalization.CultureInfo("en-US")
        CaseSensitive = False
        EnforceConstraints = True

        tableM_ZaiShiwakeDataExportPattern = New M_ZaiShiwakeDataExportPatternDataTable()
        Tables.Add(tableM_ZaiShiwakeDataExportPattern)
    End Sub

    Private Function ShouldSerializeM_ZaiShiwakeDataExportPattern() As Boolean
        Return False
    End Function

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If e.Action = System.ComponentModel.CollectionChangeAction.Remove Then
            InitVars()
        End If
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_ZaiShiwakeDataExportPatternDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable

        Private columnJimushoID As DataColumn

        Private columnPatternID As DataColumn

        Private columnExportPatternName As DataColumn

        Private columnRowVersion As DataColumn

        Private columnLastUpdateUserID As DataColumn

        Private columnLastUpdateTime As DataColumn

        Friend Sub New()
            MyBase.New("M_ZaiShiwakeDataExportPattern")
            InitClass()
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                CaseSensitive = table.CaseSensitive
            End If

            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Locale = table.Locale
            End If

            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If

            Prefix = table.Prefix
            MinimumCapacity = table.MinimumCapacity
            DisplayExpression = table.DisplayExpression
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Friend ReadOnly Property JimushoIDColumn() As DataColumn
            Get
                Return columnJimushoID
            End Get
        End Property

        Friend ReadOnly Property PatternIDColumn() As DataColumn
            Get
                Return columnPatternID
            End Get
        End Property

        Friend ReadOnly Property ExportPatternNameColumn() As DataColumn
            Get
                Return columnExportPatternName
            End Get
        End Property

        Friend ReadOnly Property RowVersionColumn() As DataColumn
            Get
                Return columnRowVersion
            End Get
        End Property

        Friend ReadOnly Property LastUpdateUserIDColumn() As DataColumn
            Get
                Return columnLastUpdateUserID
            End Get
        End Property

        Friend ReadOnly Property LastUpdateTimeColumn() As DataColumn
            Get
                Return columnLastUpdateTime
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As M_ZaiShiwakeDataExportPatternRow
            Get
                Return CType(Rows(index), M_ZaiShiwakeDataExportPatternRow)
            End Get
        End Property

        Public Event M_ZaiShiwakeDataExportPatternRowChanged As M_ZaiShiwakeDataExportPatternRowChangeEventHandler

        Public Event M_ZaiShiwakeDataExportPatternRowChanging As M_ZaiShiwakeDataExportPatternRowChangeEventHandler

        Public Event M_ZaiShiwakeDataExportPatternRowDeleted As M_ZaiShiwakeDataExportPatternRowChangeEventHandler

        Public Event M_ZaiShiwakeDataExportPatternRowDeleting As M_ZaiShiwakeDataExportPatternRowChangeEventHandler

        Public Overloads Sub AddM_ZaiShiwakeDataExportPatternRow(ByVal row As M_ZaiShiwakeDataExportPatternRow)
            Rows.Add(row)
        End Sub

        Public Overloads Function AddM_ZaiShiwakeDataExportPatternRow(ByVal JimushoID As String, ByVal PatternID As Integer, ByVal ExportPatternName As String, ByVal RowVersion As Byte(), ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_ZaiShiwakeDataExportPatternRow
            Dim rowM_ZaiShiwakeDataExportPatternRow As M_ZaiShiwakeDataExportPatternRow = CType(NewRow(), M_ZaiShiwakeDataExportPatternRow)
            rowM_ZaiShiwakeDataExportPatternRow.ItemArray = New Object() {JimushoID, PatternID, ExportPatternName, RowVersion, LastUpdateUserID, LastUpdateTime}
            Rows.Add(rowM_ZaiShiwakeDataExportPatternRow)
            Return rowM_ZaiShiwakeDataExportPatternRow
        End Function

        Public Function FindByJimushoIDPatternID(ByVal JimushoID As String, ByVal PatternID As Integer) As M_ZaiShiwakeDataExportPatternRow
            Return CType(Rows.Find(New Object() {JimushoID, PatternID}), M_ZaiShiwakeDataExportPatternRow)
        End Function

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As M_ZaiShiwakeDataExportPatternDataTable = CType(MyBase.Clone(), M_ZaiShiwakeDataExportPatternDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New M_ZaiShiwakeDataExportPatternDataTable()
        End Function

        Friend Sub InitVars()
            columnJimushoID = MyBase.Columns("JimushoID")
            columnPatternID = MyBase.Columns("PatternID")
            columnExportPatternName = MyBase.Columns("ExportPatternName")
            columnRowVersion = MyBase.Columns("RowVersion")
            columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub

        Private Sub InitClass()
            columnJimushoID = New DataColumn("JimushoID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnJimushoID)

            columnPatternID = New DataColumn("PatternID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnPatternID)

            columnExportPatternName = New DataColumn("ExportPatternName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnExportPatternName)

            columnRowVersion = New DataColumn("RowVersion", GetType(Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnRowVersion)

            columnLastUpdateUserID = New DataColumn("LastUpdateUserID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnLastUpdateUserID)

            columnLastUpdateTime = New DataColumn("LastUpdateTime", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnLastUpdateTime)

            Constraints.Add(New UniqueConstraint("ZaiShiwakeDataExportPatternDataKey1", New DataColumn() {columnJimushoID, columnPatternID}, True))

            columnJimushoID.AllowDBNull = False
            columnPatternID.AllowDBNull = False
            columnRowVersion.ReadOnly = True
        End Sub

        Public Function NewM_ZaiShiwakeDataExportPatternRow() As M_ZaiShiwakeDataExportPatternRow
            Return CType(NewRow(), M_ZaiShiwakeDataExportPatternRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New M_ZaiShiwakeDataExportPatternRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(M_ZaiShiwakeDataExportPatternRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_ZaiShiwakeDataExportPatternRowChangedEvent) Is Nothing) Then
                RaiseEvent M_ZaiShiwakeDataExportPatternRowChanged(Me, New M_ZaiShiwakeDataExportPatternRowChangeEvent(CType(e.Row, M_ZaiShiwakeDataExportPatternRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_ZaiShiwakeDataExportPatternRowChangingEvent) Is Nothing) Then
                RaiseEvent M_ZaiShiwakeDataExportPatternRowChanging(Me, New M_ZaiShiwakeDataExportPatternRowChangeEvent(CType(e.Row, M_ZaiShiwakeDataExportPatternRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_ZaiShiwakeDataExportPatternRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_ZaiShiwakeDataExportPatternRowDeleted(Me, New M_ZaiShiwakeDataExportPatternRowChangeEvent(CType(e.Row, M_ZaiShiwakeDataExportPatternRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_ZaiShiwakeDataExportPatternRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_ZaiShiwakeDataExportPatternRowDeleting(Me, New M_ZaiShiwakeDataExportPatternRowChangeEvent(CType(e.Row, M_ZaiShiwakeDataExportPatternRow), e.Action))
            End If
        End Sub

        Public Sub RemoveM_ZaiShiwakeDataExportPatternRow(ByVal row As M_ZaiShiwakeDataExportPatternRow)
            Rows.Remove(row)
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_ZaiShiwakeDataExportPatternRow
        Inherits System.Data.DataRow

        Private tableM_ZaiShiwakeDataExportPattern As M_ZaiShiwakeDataExportPatternDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            tableM_ZaiShiwakeDataExportPattern = CType(Me.Table, M_ZaiShiwakeDataExportPatternDataTable)
        End Sub

        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeDataExportPattern.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiShiwakeDataExportPattern.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeDataExportPattern.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiShiwakeDataExportPattern.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NPatternID() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeDataExportPattern.PatternIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiShiwakeDataExportPattern.PatternIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property PatternID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_ZaiShiwakeDataExportPattern.PatternIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_ZaiShiwakeDataExportPattern.PatternIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NExportPatternName() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeDataExportPattern.ExportPatternNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiShiwakeDataExportPattern.ExportPatternNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property ExportPatternName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeDataExportPattern.ExportPatternNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiShiwakeDataExportPattern.ExportPatternNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeDataExportPattern.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiShiwakeDataExportPattern.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_ZaiShiwakeDataExportPattern.RowVersionColumn.ColumnName), Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableM_ZaiShiwakeDataExportPattern.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeDataExportPattern.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiShiwakeDataExportPattern.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeDataExportPattern.LastUpdateUserIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiShiwakeDataExportPattern.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeDataExportPattern.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiShiwakeDataExportPattern.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_ZaiShiwakeDataExportPattern.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableM_ZaiShiwakeDataExportPattern.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsExportPatternNameNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeDataExportPattern.ExportPatternNameColumn.ColumnName)
        End Function

        Public Sub SetExportPatternNameNull()
            Me(Me.tableM_ZaiShiwakeDataExportPattern.ExportPatternNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeDataExportPattern.RowVersionColumn.ColumnName)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_ZaiShiwakeDataExportPattern.RowVersionColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeDataExportPattern.LastUpdateUserIDColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_ZaiShiwakeDataExportPattern.LastUpdateUserIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeDataExportPattern.LastUpdateTimeColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_ZaiShiwakeDataExportPattern.LastUpdateTimeColumn.ColumnName) = System.Convert.DBNull
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_ZaiShiwakeDataExportPatternRowChangeEvent
        Inherits EventArgs

        Private eventRow As M_ZaiShiwakeDataExportPatternRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As M_ZaiShiwakeDataExportPatternRow, ByVal action As DataRowAction)
            MyBase.New()
            eventRow = row
            eventAction = action
        End Sub

        Public ReadOnly Property Row() As M_ZaiShiwakeDataExportPatternRow
            Get
                Return eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub M_ZaiShiwakeDataExportPatternRowChangeEventHandler(ByVal sender As Object, ByVal e As M_ZaiShiwakeDataExportPatternRowChangeEvent)
End Class
