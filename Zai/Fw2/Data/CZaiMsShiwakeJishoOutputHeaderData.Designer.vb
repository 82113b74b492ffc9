Option Explicit On
Option Strict On

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.ComponentModel.ToolboxItem(True)> _
Public Class CZaiMsShiwakeJishoOutputHeaderData
    Inherits DataSet

    Public Const TypeDataSetId As String = "CZaiMsShiwakeJishoOutputHeaderData"

    Private tableC_ZaiMsShiwakeJishoOutputHeader As C_ZaiMsShiwakeJishoOutputHeaderDataTable

    Public Sub New()
        MyBase.New()

        Me.InitClass()

        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler

    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        ' �ύX: �X�L�[�}��
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)

        If Not schema Is Nothing Then

            Dim readSchemaDataSet As DataSet = New DataSet()
            readSchemaDataSet.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(schema)))

            If readSchemaDataSet.Tables("C_ZaiMsShiwakeJishoOutputHeader") IsNot Nothing Then
                Me.Tables.Add(New C_ZaiMsShiwakeJishoOutputHeaderDataTable(readSchemaDataSet.Tables("C_ZaiMsShiwakeJishoOutputHeader")))
            End If

            Me.DataSetName = readSchemaDataSet.DataSetName
            Me.Prefix = readSchemaDataSet.Prefix
            Me.Namespace = readSchemaDataSet.Namespace
            Me.Locale = readSchemaDataSet.Locale
            Me.CaseSensitive = readSchemaDataSet.CaseSensitive
            Me.EnforceConstraints = readSchemaDataSet.EnforceConstraints
            Me.Merge(readSchemaDataSet, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()

        Else
            Me.InitClass()
        End If

        Me.GetSerializationData(info, context)

        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler

    End Sub

    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property C_ZaiMsShiwakeJishoOutputHeader() As C_ZaiMsShiwakeJishoOutputHeaderDataTable
        Get
            Return Me.tableC_ZaiMsShiwakeJishoOutputHeader
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet

        Dim cln As CZaiMsShiwakeJishoOutputHeaderData = CType(MyBase.Clone, CZaiMsShiwakeJishoOutputHeaderData)

        cln.InitVars()

        Return cln
    End Function

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)

        Me.Reset()
        Dim _ds As DataSet = New DataSet
        _ds.ReadXml(reader)

        If _ds.Tables("C_ZaiMsShiwakeJishoOutputHeader") IsNot Nothing Then
            Me.Tables.Add(New C_ZaiMsShiwakeJishoOutputHeaderDataTable(_ds.Tables("C_ZaiMsShiwakeJishoOutputHeader")))
        End If

        Me.DataSetName = _ds.DataSetName
        Me.Prefix = _ds.Prefix
        Me.Namespace = _ds.Namespace
        Me.Locale = _ds.Locale
        Me.CaseSensitive = _ds.CaseSensitive
        Me.EnforceConstraints = _ds.EnforceConstraints

        Me.Merge(_ds, False, System.Data.MissingSchemaAction.Add)
        Me.InitVars()
    End Sub

    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema

        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0

        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)

    End Function

    ''' <summary>
    ''' ���W���[���ϐ��̏�����
    ''' </summary>
    ''' <remarks>�V�������W���[���ϐ���ǉ������ꍇ�͕K�������ɂ��ǋL���Ă�������</remarks>
    Friend Sub InitVars()

        tableC_ZaiMsShiwakeJishoOutputHeader = CType(Me.Tables("C_ZaiMsShiwakeJishoOutputHeader"), C_ZaiMsShiwakeJishoOutputHeaderDataTable)
        If tableC_ZaiMsShiwakeJishoOutputHeader IsNot Nothing Then
            tableC_ZaiMsShiwakeJishoOutputHeader.InitVars()
        End If

    End Sub

    Private Sub InitClass()

        Me.DataSetName = CZaiMsShiwakeJishoOutputHeaderData.TypeDataSetId
        Me.Prefix = ""
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True

        Me.tableC_ZaiMsShiwakeJishoOutputHeader = New C_ZaiMsShiwakeJishoOutputHeaderDataTable()
        Tables.Add(Me.tableC_ZaiMsShiwakeJishoOutputHeader)

    End Sub

    Private Function ShouldSerializeC_ZaiMsShiwakeJishoOutputHeader() As Boolean
        Return False
    End Function

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            InitVars()
        End If
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiMsShiwakeJishoOutputHeaderDataTable
        Inherits Global.System.Data.DataTable
        Implements System.Collections.IEnumerable

        Private columnFromJishoCode As DataColumn

        Private columnFromTorihikiTekiyoName As DataColumn

        Private columnToJishoCode As DataColumn

        Private columnToTorihikiTekiyoName As DataColumn

        Friend Sub New()
            MyBase.New("C_ZaiMsShiwakeJishoOutputHeader")

            Me.InitClass()

        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If

            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If

            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If

            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression

        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property FromJishoCodeColumn() As DataColumn
            Get
                Return Me.columnFromJishoCode
            End Get
        End Property

        Friend ReadOnly Property FromTorihikiTekiyoNameColumn() As DataColumn
            Get
                Return Me.columnFromTorihikiTekiyoName
            End Get
        End Property

        Friend ReadOnly Property ToJishoCodeColumn() As DataColumn
            Get
                Return Me.columnToJishoCode
            End Get
        End Property

        Friend ReadOnly Property ToTorihikiTekiyoNameColumn() As DataColumn
            Get
                Return Me.columnToTorihikiTekiyoName
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As C_ZaiMsShiwakeJishoOutputHeaderRow
            Get
                Return CType(Me.Rows(index), C_ZaiMsShiwakeJishoOutputHeaderRow)
            End Get
        End Property

        Public Event C_ZaiMsShiwakeJishoOutputHeaderRowChanged As C_ZaiMsShiwakeJishoOutputHeaderRowChangeEventHandler

        Public Event C_ZaiMsShiwakeJishoOutputHeaderRowChanging As C_ZaiMsShiwakeJishoOutputHeaderRowChangeEventHandler

        Public Event C_ZaiMsShiwakeJishoOutputHeaderRowDeleted As C_ZaiMsShiwakeJishoOutputHeaderRowChangeEventHandler

        Public Event C_ZaiMsShiwakeJishoOutputHeaderRowDeleting As C_ZaiMsShiwakeJishoOutputHeaderRowChangeEventHandler

        Public Overloads Sub AddC_ZaiMsShiwakeJishoOutputHeaderRow(ByVal row As C_ZaiMsShiwakeJishoOutputHeaderRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddC_ZaiMsShiwakeJishoOutputHeaderRow(ByVal FromJishoCode As String, ByVal FromTorihikiTekiyoName As String, ByVal ToJishoCode As String, ByVal ToTorihikiTekiyoName As String) As C_ZaiMsShiwakeJishoOutputHeaderRow

            Dim rowC_ZaiMsShiwakeJishoOutputHeaderRow As C_ZaiMsShiwakeJishoOutputHeaderRow = CType(Me.NewRow, C_ZaiMsShiwakeJishoOutputHeaderRow)
            rowC_ZaiMsShiwakeJishoOutputHeaderRow.ItemArray = New Object() {FromJishoCode, FromTorihikiTekiyoName, ToJishoCode, ToTorihikiTekiyoName}
            Me.Rows.Add(rowC_ZaiMsShiwakeJishoOutputHeaderRow)

            Return rowC_ZaiMsShiwakeJishoOutputHeaderRow
        End Function

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As C_ZaiMsShiwakeJishoOutputHeaderDataTable = CType(MyBase.Clone(), C_ZaiMsShiwakeJishoOutputHeaderDataTable)

            cln.InitVars()

            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New C_ZaiMsShiwakeJishoOutputHeaderDataTable()
        End Function

        ''' <summary>
        ''' ���W���[���ϐ��̏�����
        ''' </summary>
        ''' <remarks>�V�������W���[���ϐ���ǉ������ꍇ�͕K�������ɂ��ǋL���Ă�������</remarks>
        Friend Sub InitVars()
            Me.columnFromJishoCode = Me.Columns("FromJishoCode")
            Me.columnFromTorihikiTekiyoName = Me.Columns("FromTorihikiTekiyoName")
            Me.columnToJishoCode = Me.Columns("ToJishoCode")
            Me.columnToTorihikiTekiyoName = Me.Columns("ToTorihikiTekiyoName")
        End Sub

        Private Sub InitClass()
            Me.columnFromJishoCode = New DataColumn("FromJishoCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFromJishoCode)

            Me.columnFromTorihikiTekiyoName = New DataColumn("FromTorihikiTekiyoName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFromTorihikiTekiyoName)

            Me.columnToJishoCode = New DataColumn("ToJishoCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnToJishoCode)

            Me.columnToTorihikiTekiyoName = New DataColumn("ToTorihikiTekiyoName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnToTorihikiTekiyoName)

        End Sub

        Public Function NewC_ZaiMsShiwakeJishoOutputHeaderRow() As C_ZaiMsShiwakeJishoOutputHeaderRow
            Return CType(Me.NewRow, C_ZaiMsShiwakeJishoOutputHeaderRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New C_ZaiMsShiwakeJishoOutputHeaderRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(C_ZaiMsShiwakeJishoOutputHeaderRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiMsShiwakeJishoOutputHeaderRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiMsShiwakeJishoOutputHeaderRowChanged(Me, New C_ZaiMsShiwakeJishoOutputHeaderRowChangeEvent(CType(e.Row, C_ZaiMsShiwakeJishoOutputHeaderRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiMsShiwakeJishoOutputHeaderRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiMsShiwakeJishoOutputHeaderRowChanging(Me, New C_ZaiMsShiwakeJishoOutputHeaderRowChangeEvent(CType(e.Row, C_ZaiMsShiwakeJishoOutputHeaderRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiMsShiwakeJishoOutputHeaderRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiMsShiwakeJishoOutputHeaderRowDeleted(Me, New C_ZaiMsShiwakeJishoOutputHeaderRowChangeEvent(CType(e.Row, C_ZaiMsShiwakeJishoOutputHeaderRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiMsShiwakeJishoOutputHeaderRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiMsShiwakeJishoOutputHeaderRowDeleting(Me, New C_ZaiMsShiwakeJishoOutputHeaderRowChangeEvent(CType(e.Row, C_ZaiMsShiwakeJishoOutputHeaderRow), e.Action))
            End If
        End Sub

        Public Sub RemoveC_ZaiMsShiwakeJishoOutputHeaderRow(ByVal row As C_ZaiMsShiwakeJishoOutputHeaderRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiMsShiwakeJishoOutputHeaderRow
        Inherits global.System.Data.DataRow

        Private tableC_ZaiMsShiwakeJishoOutputHeader As C_ZaiMsShiwakeJishoOutputHeaderDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            Me.tableC_ZaiMsShiwakeJishoOutputHeader = CType(Me.Table, C_ZaiMsShiwakeJishoOutputHeaderDataTable)

        End Sub

        Public Property NFromJishoCode() As Object
            Get
                Return Me(Me.tableC_ZaiMsShiwakeJishoOutputHeader.FromJishoCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMsShiwakeJishoOutputHeader.FromJishoCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property FromJishoCode() As System.String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMsShiwakeJishoOutputHeader.FromJishoCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As System.String)
                Me(Me.tableC_ZaiMsShiwakeJishoOutputHeader.FromJishoCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFromTorihikiTekiyoName() As Object
            Get
                Return Me(Me.tableC_ZaiMsShiwakeJishoOutputHeader.FromTorihikiTekiyoNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMsShiwakeJishoOutputHeader.FromTorihikiTekiyoNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property FromTorihikiTekiyoName() As System.String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMsShiwakeJishoOutputHeader.FromTorihikiTekiyoNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As System.String)
                Me(Me.tableC_ZaiMsShiwakeJishoOutputHeader.FromTorihikiTekiyoNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NToJishoCode() As Object
            Get
                Return Me(Me.tableC_ZaiMsShiwakeJishoOutputHeader.ToJishoCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMsShiwakeJishoOutputHeader.ToJishoCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property ToJishoCode() As System.String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMsShiwakeJishoOutputHeader.ToJishoCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As System.String)
                Me(Me.tableC_ZaiMsShiwakeJishoOutputHeader.ToJishoCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NToTorihikiTekiyoName() As Object
            Get
                Return Me(Me.tableC_ZaiMsShiwakeJishoOutputHeader.ToTorihikiTekiyoNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMsShiwakeJishoOutputHeader.ToTorihikiTekiyoNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property ToTorihikiTekiyoName() As System.String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMsShiwakeJishoOutputHeader.ToTorihikiTekiyoNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As System.String)
                Me(Me.tableC_ZaiMsShiwakeJishoOutputHeader.ToTorihikiTekiyoNameColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsFromJishoCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMsShiwakeJishoOutputHeader.FromJishoCodeColumn.ColumnName)
        End Function

        Public Sub SetFromJishoCodeNull()
            Me(Me.tableC_ZaiMsShiwakeJishoOutputHeader.FromJishoCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsFromTorihikiTekiyoNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMsShiwakeJishoOutputHeader.FromTorihikiTekiyoNameColumn.ColumnName)
        End Function

        Public Sub SetFromTorihikiTekiyoNameNull()
            Me(Me.tableC_ZaiMsShiwakeJishoOutputHeader.FromTorihikiTekiyoNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsToJishoCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMsShiwakeJishoOutputHeader.ToJishoCodeColumn.ColumnName)
        End Function

        Public Sub SetToJishoCodeNull()
            Me(Me.tableC_ZaiMsShiwakeJishoOutputHeader.ToJishoCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsToTorihikiTekiyoNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMsShiwakeJishoOutputHeader.ToTorihikiTekiyoNameColumn.ColumnName)
        End Function

        Public Sub SetToTorihikiTekiyoNameNull()
            Me(Me.tableC_ZaiMsShiwakeJishoOutputHeader.ToTorihikiTekiyoNameColumn.ColumnName) = System.Convert.DBNull
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiMsShiwakeJishoOutputHeaderRowChangeEvent
        Inherits EventArgs

        Private eventRow As C_ZaiMsShiwakeJishoOutputHeaderRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As C_ZaiMsShiwakeJishoOutputHeaderRow, ByVal action As DataRowAction)
            MyBase.New()

            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As C_ZaiMsShiwakeJishoOutputHeaderRow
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

    Public Delegate Sub C_ZaiMsShiwakeJishoOutputHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiMsShiwakeJishoOutputHeaderRowChangeEvent)

End Class
