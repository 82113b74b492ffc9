Imports Jalnorex.Ixvorio.Framework.Library
Imports System

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class CZaiDaichoFooterData
    Inherits Global.System.Data.DataSet

    Public Const TypeDataSetId As String = "CZaiDaichoFooterData"

    Private tableC_ZaiDaichoFooter As C_ZaiDaichoFooterDataTable

    Public Sub New()
        MyBase.New()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = New Global.System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If ds.Tables("C_ZaiDaichoFooter") IsNot Nothing Then
                Me.Tables.Add(New C_ZaiDaichoFooterDataTable(ds.Tables("C_ZaiDaichoFooter")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()

        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = New Global.System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property C_ZaiDaichoFooter() As C_ZaiDaichoFooterDataTable
        Get
            Return Me.tableC_ZaiDaichoFooter
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CZaiDaichoFooterData = CType(MyBase.Clone, CZaiDaichoFooterData)
        cln.InitVars()
        Return cln
    End Function

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        Me.Reset()
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()

        ds.ReadXml(reader)

        If ds.Tables("C_ZaiDaichoFooter") IsNot Nothing Then
            Me.Tables.Add(New C_ZaiDaichoFooterDataTable(ds.Tables("C_ZaiDaichoFooter")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    Friend Sub InitVars()
        Me.tableC_ZaiDaichoFooter = CType(Me.Tables("C_ZaiDaichoFooter"), C_ZaiDaichoFooterDataTable)
        If tableC_ZaiDaichoFooter IsNot Nothing Then
            Me.tableC_ZaiDaichoFooter.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        Me.Locale = New Global.System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True

        Me.tableC_ZaiDaichoFooter = New C_ZaiDaichoFooterDataTable()
        Me.Tables.Add(Me.tableC_ZaiDaichoFooter)
    End Sub

    Private Function ShouldSerializeC_ZaiDaichoFooter() As Boolean
        Return False
    End Function

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    Public Delegate Sub C_ZaiDaichoFooterRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiDaichoFooterRowChangeEvent)

    <Global.System.Diagnostics.DebuggerStepThrough()>
    Public Class C_ZaiDaichoFooterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnBumonNaibuID As Global.System.Data.DataColumn
        Private columnTsukisu As Global.System.Data.DataColumn
        Private columnZairyohiYosan As Global.System.Data.DataColumn
        Private columnZairyohiYosanJissekiSagaku As Global.System.Data.DataColumn
        Private columnZairyohiYosanShokaRate As Global.System.Data.DataColumn
        Private columnRomuhiYosan As Global.System.Data.DataColumn
        Private columnRomuhiYosanJissekiSagaku As Global.System.Data.DataColumn
        Private columnRomuhiYosanShokaRate As Global.System.Data.DataColumn
        Private columnGaichuhiYosan As Global.System.Data.DataColumn
        Private columnGaichuhiYosanJissekiSagaku As Global.System.Data.DataColumn
        Private columnGaichuhiYosanShokaRate As Global.System.Data.DataColumn
        Private columnKeihiYosan As Global.System.Data.DataColumn
        Private columnKeihiYosanJissekiSagaku As Global.System.Data.DataColumn
        Private columnKeihiYosanShokaRate As Global.System.Data.DataColumn
        Private columnTotalYosan As Global.System.Data.DataColumn
        Private columnTotalYosanJissekiSagaku As Global.System.Data.DataColumn
        Private columnTotalYosanShokaRate As Global.System.Data.DataColumn

        Friend Sub New()
            MyBase.New("C_ZaiDaichoFooter")
            Me.InitClass()
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString() <> table.DataSet.Locale.ToString()) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property BumonNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonNaibuID
            End Get
        End Property

        Friend ReadOnly Property TsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukisu
            End Get
        End Property

        Friend ReadOnly Property ZairyohiYosanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZairyohiYosan
            End Get
        End Property

        Friend ReadOnly Property ZairyohiYosanJissekiSagakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZairyohiYosanJissekiSagaku
            End Get
        End Property

        Friend ReadOnly Property ZairyohiYosanShokaRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZairyohiYosanShokaRate
            End Get
        End Property

        Friend ReadOnly Property RomuhiYosanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRomuhiYosan
            End Get
        End Property

        Friend ReadOnly Property RomuhiYosanJissekiSagakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRomuhiYosanJissekiSagaku
            End Get
        End Property

        Friend ReadOnly Property RomuhiYosanShokaRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRomuhiYosanShokaRate
            End Get
        End Property

        Friend ReadOnly Property GaichuhiYosanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGaichuhiYosan
            End Get
        End Property

        Friend ReadOnly Property GaichuhiYosanJissekiSagakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGaichuhiYosanJissekiSagaku
            End Get
        End Property

        Friend ReadOnly Property GaichuhiYosanShokaRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGaichuhiYosanShokaRate
            End Get
        End Property

        Friend ReadOnly Property KeihiYosanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeihiYosan
            End Get
        End Property

        Friend ReadOnly Property KeihiYosanJissekiSagakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeihiYosanJissekiSagaku
            End Get
        End Property

        Friend ReadOnly Property KeihiYosanShokaRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeihiYosanShokaRate
            End Get
        End Property

        Friend ReadOnly Property TotalYosanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalYosan
            End Get
        End Property

        Friend ReadOnly Property TotalYosanJissekiSagakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalYosanJissekiSagaku
            End Get
        End Property

        Friend ReadOnly Property TotalYosanShokaRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalYosanShokaRate
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiDaichoFooterRow
            Get
                Return CType(Me.Rows(index), C_ZaiDaichoFooterRow)
            End Get
        End Property

        Public Event C_ZaiDaichoFooterRowChanged As C_ZaiDaichoFooterRowChangeEventHandler

        Public Event C_ZaiDaichoFooterRowChanging As C_ZaiDaichoFooterRowChangeEventHandler

        Public Event C_ZaiDaichoFooterRowDeleted As C_ZaiDaichoFooterRowChangeEventHandler

        Public Event C_ZaiDaichoFooterRowDeleting As C_ZaiDaichoFooterRowChangeEventHandler

        Public Overloads Sub AddC_ZaiDaichoFooterRow(ByVal row As C_ZaiDaichoFooterRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddC_ZaiDaichoFooterRow( _
            ByVal BumonNaibuID As Integer, _
            ByVal Tsukisu As Integer, _
            ByVal ZairyohiYosan As Decimal, _
            ByVal ZairyohiYosanJissekiSagaku As Decimal, _
            ByVal ZairyohiYosanShokaRate As Decimal, _
            ByVal RomuhiYosan As Decimal, _
            ByVal RomuhiYosanJissekiSagaku As Decimal, _
            ByVal RomuhiYosanShokaRate As Decimal, _
            ByVal GaichuhiYosan As Decimal, _
            ByVal GaichuhiYosanJissekiSagaku As Decimal, _
            ByVal GaichuhiYosanShokaRate As Decimal, _
            ByVal KeihiYosan As Decimal, _
            ByVal KeihiYosanJissekiSagaku As Decimal, _
            ByVal KeihiYosanShokaRate As Decimal, _
            ByVal TotalYosan As Decimal, _
            ByVal TotalYosanJissekiSagaku As Decimal, _
            ByVal TotalYosanShokaRate As Decimal) As C_ZaiDaichoFooterRow
            Dim rowC_ZaiDaichoFooterRow As C_ZaiDaichoFooterRow = CType(Me.NewRow, C_ZaiDaichoFooterRow)
            Dim columnValuesArray() As Object = New Object() {BumonNaibuID, Tsukisu, ZairyohiYosan, ZairyohiYosanJissekiSagaku, ZairyohiYosanShokaRate, RomuhiYosan, RomuhiYosanJissekiSagaku, RomuhiYosanShokaRate, GaichuhiYosan, GaichuhiYosanJissekiSagaku, GaichuhiYosanShokaRate, KeihiYosan, KeihiYosanJissekiSagaku, KeihiYosanShokaRate, TotalYosan, TotalYosanJissekiSagaku, TotalYosanShokaRate}
            rowC_ZaiDaichoFooterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiDaichoFooterRow)
            Return rowC_ZaiDaichoFooterRow
        End Function

        Public Function FindByBumonNaibuIDTsukisu(ByVal BumonNaibuID As Integer, ByVal Tsukisu As Integer) As C_ZaiDaichoFooterRow
            Return CType(Me.Rows.Find(New Object() {BumonNaibuID, Tsukisu}), C_ZaiDaichoFooterRow)
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiDaichoFooterDataTable = CType(MyBase.Clone, C_ZaiDaichoFooterDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiDaichoFooterDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnBumonNaibuID = MyBase.Columns("BumonNaibuID")
            Me.columnTsukisu = MyBase.Columns("Tsukisu")
            Me.columnZairyohiYosan = MyBase.Columns("ZairyohiYosan")
            Me.columnZairyohiYosanJissekiSagaku = MyBase.Columns("ZairyohiYosanJissekiSagaku")
            Me.columnZairyohiYosanShokaRate = MyBase.Columns("ZairyohiYosanShokaRate")
            Me.columnRomuhiYosan = MyBase.Columns("RomuhiYosan")
            Me.columnRomuhiYosanJissekiSagaku = MyBase.Columns("RomuhiYosanJissekiSagaku")
            Me.columnRomuhiYosanShokaRate = MyBase.Columns("RomuhiYosanShokaRate")
            Me.columnGaichuhiYosan = MyBase.Columns("GaichuhiYosan")
            Me.columnGaichuhiYosanJissekiSagaku = MyBase.Columns("GaichuhiYosanJissekiSagaku")
            Me.columnGaichuhiYosanShokaRate = MyBase.Columns("GaichuhiYosanShokaRate")
            Me.columnKeihiYosan = MyBase.Columns("KeihiYosan")
            Me.columnKeihiYosanJissekiSagaku = MyBase.Columns("KeihiYosanJissekiSagaku")
            Me.columnKeihiYosanShokaRate = MyBase.Columns("KeihiYosanShokaRate")
            Me.columnTotalYosan = MyBase.Columns("TotalYosan")
            Me.columnTotalYosanJissekiSagaku = MyBase.Columns("TotalYosanJissekiSagaku")
            Me.columnTotalYosanShokaRate = MyBase.Columns("TotalYosanShokaRate")
        End Sub

        Private Sub InitClass()
            Me.columnBumonNaibuID = New Global.System.Data.DataColumn("BumonNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonNaibuID)
            Me.columnTsukisu = New Global.System.Data.DataColumn("Tsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukisu)
            Me.columnZairyohiYosan = New Global.System.Data.DataColumn("ZairyohiYosan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZairyohiYosan)
            Me.columnZairyohiYosanJissekiSagaku = New Global.System.Data.DataColumn("ZairyohiYosanJissekiSagaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZairyohiYosanJissekiSagaku)
            Me.columnZairyohiYosanShokaRate = New Global.System.Data.DataColumn("ZairyohiYosanShokaRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZairyohiYosanShokaRate)
            Me.columnRomuhiYosan = New Global.System.Data.DataColumn("RomuhiYosan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRomuhiYosan)
            Me.columnRomuhiYosanJissekiSagaku = New Global.System.Data.DataColumn("RomuhiYosanJissekiSagaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRomuhiYosanJissekiSagaku)
            Me.columnRomuhiYosanShokaRate = New Global.System.Data.DataColumn("RomuhiYosanShokaRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRomuhiYosanShokaRate)
            Me.columnGaichuhiYosan = New Global.System.Data.DataColumn("GaichuhiYosan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaichuhiYosan)
            Me.columnGaichuhiYosanJissekiSagaku = New Global.System.Data.DataColumn("GaichuhiYosanJissekiSagaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaichuhiYosanJissekiSagaku)
            Me.columnGaichuhiYosanShokaRate = New Global.System.Data.DataColumn("GaichuhiYosanShokaRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaichuhiYosanShokaRate)
            Me.columnKeihiYosan = New Global.System.Data.DataColumn("KeihiYosan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihiYosan)
            Me.columnKeihiYosanJissekiSagaku = New Global.System.Data.DataColumn("KeihiYosanJissekiSagaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihiYosanJissekiSagaku)
            Me.columnKeihiYosanShokaRate = New Global.System.Data.DataColumn("KeihiYosanShokaRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihiYosanShokaRate)
            Me.columnTotalYosan = New Global.System.Data.DataColumn("TotalYosan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalYosan)
            Me.columnTotalYosanJissekiSagaku = New Global.System.Data.DataColumn("TotalYosanJissekiSagaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalYosanJissekiSagaku)
            Me.columnTotalYosanShokaRate = New Global.System.Data.DataColumn("TotalYosanShokaRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalYosanShokaRate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("CZaiDaichoFooterDataKey1", New Global.System.Data.DataColumn() {Me.columnBumonNaibuID, Me.columnTsukisu}, True))
            Me.columnBumonNaibuID.AllowDBNull = False
            Me.columnTsukisu.AllowDBNull = False
        End Sub

        Public Function NewC_ZaiDaichoFooterRow() As C_ZaiDaichoFooterRow
            Return CType(Me.NewRow, C_ZaiDaichoFooterRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiDaichoFooterRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiDaichoFooterRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent C_ZaiDaichoFooterRowChanged(Me, New C_ZaiDaichoFooterRowChangeEvent(CType(e.Row, C_ZaiDaichoFooterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent C_ZaiDaichoFooterRowChanging(Me, New C_ZaiDaichoFooterRowChangeEvent(CType(e.Row, C_ZaiDaichoFooterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent C_ZaiDaichoFooterRowDeleted(Me, New C_ZaiDaichoFooterRowChangeEvent(CType(e.Row, C_ZaiDaichoFooterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent C_ZaiDaichoFooterRowDeleting(Me, New C_ZaiDaichoFooterRowChangeEvent(CType(e.Row, C_ZaiDaichoFooterRow), e.Action))
        End Sub

        Public Sub RemoveC_ZaiDaichoFooterRow(ByVal row As C_ZaiDaichoFooterRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    <Global.System.Diagnostics.DebuggerStepThrough()>
    Public Class C_ZaiDaichoFooterRow
        Inherits Global.System.Data.DataRow

        Private tableC_ZaiDaichoFooter As C_ZaiDaichoFooterDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiDaichoFooter = CType(Me.Table, C_ZaiDaichoFooterDataTable)
        End Sub

        Public Property NBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiDaichoFooter.BumonNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiDaichoFooter.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property BumonNaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableC_ZaiDaichoFooter.BumonNaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiDaichoFooter.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NTsukisu() As Object
            Get
                Return Me(Me.tableC_ZaiDaichoFooter.TsukisuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiDaichoFooter.TsukisuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Tsukisu() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableC_ZaiDaichoFooter.TsukisuColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiDaichoFooter.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        Public Property NZairyohiYosan() As Object
            Get
                Return Me(Me.tableC_ZaiDaichoFooter.ZairyohiYosanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiDaichoFooter.ZairyohiYosanColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZairyohiYosan() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiDaichoFooter.ZairyohiYosanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiDaichoFooter.ZairyohiYosanColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZairyohiYosanJissekiSagaku() As Object
            Get
                Return Me(Me.tableC_ZaiDaichoFooter.ZairyohiYosanJissekiSagakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiDaichoFooter.ZairyohiYosanJissekiSagakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZairyohiYosanJissekiSagaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiDaichoFooter.ZairyohiYosanJissekiSagakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiDaichoFooter.ZairyohiYosanJissekiSagakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZairyohiYosanShokaRate() As Object
            Get
                Return Me(Me.tableC_ZaiDaichoFooter.ZairyohiYosanShokaRateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiDaichoFooter.ZairyohiYosanShokaRateColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZairyohiYosanShokaRate() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiDaichoFooter.ZairyohiYosanShokaRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiDaichoFooter.ZairyohiYosanShokaRateColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRomuhiYosan() As Object
            Get
                Return Me(Me.tableC_ZaiDaichoFooter.RomuhiYosanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiDaichoFooter.RomuhiYosanColumn.ColumnName) = value
            End Set
        End Property

        Public Property RomuhiYosan() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiDaichoFooter.RomuhiYosanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiDaichoFooter.RomuhiYosanColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRomuhiYosanJissekiSagaku() As Object
            Get
                Return Me(Me.tableC_ZaiDaichoFooter.RomuhiYosanJissekiSagakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiDaichoFooter.RomuhiYosanJissekiSagakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property RomuhiYosanJissekiSagaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiDaichoFooter.RomuhiYosanJissekiSagakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiDaichoFooter.RomuhiYosanJissekiSagakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRomuhiYosanShokaRate() As Object
            Get
                Return Me(Me.tableC_ZaiDaichoFooter.RomuhiYosanShokaRateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiDaichoFooter.RomuhiYosanShokaRateColumn.ColumnName) = value
            End Set
        End Property

        Public Property RomuhiYosanShokaRate() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiDaichoFooter.RomuhiYosanShokaRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiDaichoFooter.RomuhiYosanShokaRateColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGaichuhiYosan() As Object
            Get
                Return Me(Me.tableC_ZaiDaichoFooter.GaichuhiYosanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiDaichoFooter.GaichuhiYosanColumn.ColumnName) = value
            End Set
        End Property

        Public Property GaichuhiYosan() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiDaichoFooter.GaichuhiYosanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiDaichoFooter.GaichuhiYosanColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGaichuhiYosanJissekiSagaku() As Object
            Get
                Return Me(Me.tableC_ZaiDaichoFooter.GaichuhiYosanJissekiSagakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiDaichoFooter.GaichuhiYosanJissekiSagakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property GaichuhiYosanJissekiSagaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiDaichoFooter.GaichuhiYosanJissekiSagakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiDaichoFooter.GaichuhiYosanJissekiSagakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGaichuhiYosanShokaRate() As Object
            Get
                Return Me(Me.tableC_ZaiDaichoFooter.GaichuhiYosanShokaRateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiDaichoFooter.GaichuhiYosanShokaRateColumn.ColumnName) = value
            End Set
        End Property

        Public Property GaichuhiYosanShokaRate() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiDaichoFooter.GaichuhiYosanShokaRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiDaichoFooter.GaichuhiYosanShokaRateColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKeihiYosan() As Object
            Get
                Return Me(Me.tableC_ZaiDaichoFooter.KeihiYosanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiDaichoFooter.KeihiYosanColumn.ColumnName) = value
            End Set
        End Property

        Public Property KeihiYosan() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiDaichoFooter.KeihiYosanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiDaichoFooter.KeihiYosanColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKeihiYosanJissekiSagaku() As Object
            Get
                Return Me(Me.tableC_ZaiDaichoFooter.KeihiYosanJissekiSagakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiDaichoFooter.KeihiYosanJissekiSagakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KeihiYosanJissekiSagaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiDaichoFooter.KeihiYosanJissekiSagakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiDaichoFooter.KeihiYosanJissekiSagakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKeihiYosanShokaRate() As Object
            Get
                Return Me(Me.tableC_ZaiDaichoFooter.KeihiYosanShokaRateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiDaichoFooter.KeihiYosanShokaRateColumn.ColumnName) = value
            End Set
        End Property

        Public Property KeihiYosanShokaRate() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiDaichoFooter.KeihiYosanShokaRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiDaichoFooter.KeihiYosanShokaRateColumn.ColumnName) = value
            End Set
        End Property

        Public Property NTotalYosan() As Object
            Get
                Return Me(Me.tableC_ZaiDaichoFooter.TotalYosanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiDaichoFooter.TotalYosanColumn.ColumnName) = value
            End Set
        End Property

        Public Property TotalYosan() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiDaichoFooter.TotalYosanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiDaichoFooter.TotalYosanColumn.ColumnName) = value
            End Set
        End Property

        Public Property NTotalYosanJissekiSagaku() As Object
            Get
                Return Me(Me.tableC_ZaiDaichoFooter.TotalYosanJissekiSagakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiDaichoFooter.TotalYosanJissekiSagakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TotalYosanJissekiSagaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiDaichoFooter.TotalYosanJissekiSagakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiDaichoFooter.TotalYosanJissekiSagakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NTotalYosanShokaRate() As Object
            Get
                Return Me(Me.tableC_ZaiDaichoFooter.TotalYosanShokaRateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiDaichoFooter.TotalYosanShokaRateColumn.ColumnName) = value
            End Set
        End Property

        Public Property TotalYosanShokaRate() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiDaichoFooter.TotalYosanShokaRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiDaichoFooter.TotalYosanShokaRateColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsZairyohiYosanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDaichoFooter.ZairyohiYosanColumn.ColumnName)
        End Function

        Public Sub SetZairyohiYosanNull()
            Me(Me.tableC_ZaiDaichoFooter.ZairyohiYosanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZairyohiYosanJissekiSagakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDaichoFooter.ZairyohiYosanJissekiSagakuColumn.ColumnName)
        End Function

        Public Sub SetZairyohiYosanJissekiSagakuNull()
            Me(Me.tableC_ZaiDaichoFooter.ZairyohiYosanJissekiSagakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZairyohiYosanShokaRateNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDaichoFooter.ZairyohiYosanShokaRateColumn.ColumnName)
        End Function

        Public Sub SetZairyohiYosanShokaRateNull()
            Me(Me.tableC_ZaiDaichoFooter.ZairyohiYosanShokaRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRomuhiYosanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDaichoFooter.RomuhiYosanColumn.ColumnName)
        End Function

        Public Sub SetRomuhiYosanNull()
            Me(Me.tableC_ZaiDaichoFooter.RomuhiYosanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRomuhiYosanJissekiSagakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDaichoFooter.RomuhiYosanJissekiSagakuColumn.ColumnName)
        End Function

        Public Sub SetRomuhiYosanJissekiSagakuNull()
            Me(Me.tableC_ZaiDaichoFooter.RomuhiYosanJissekiSagakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRomuhiYosanShokaRateNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDaichoFooter.RomuhiYosanShokaRateColumn.ColumnName)
        End Function

        Public Sub SetRomuhiYosanShokaRateNull()
            Me(Me.tableC_ZaiDaichoFooter.RomuhiYosanShokaRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsGaichuhiYosanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDaichoFooter.GaichuhiYosanColumn.ColumnName)
        End Function

        Public Sub SetGaichuhiYosanNull()
            Me(Me.tableC_ZaiDaichoFooter.GaichuhiYosanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsGaichuhiYosanJissekiSagakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDaichoFooter.GaichuhiYosanJissekiSagakuColumn.ColumnName)
        End Function

        Public Sub SetGaichuhiYosanJissekiSagakuNull()
            Me(Me.tableC_ZaiDaichoFooter.GaichuhiYosanJissekiSagakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsGaichuhiYosanShokaRateNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDaichoFooter.GaichuhiYosanShokaRateColumn.ColumnName)
        End Function

        Public Sub SetGaichuhiYosanShokaRateNull()
            Me(Me.tableC_ZaiDaichoFooter.GaichuhiYosanShokaRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihiYosanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDaichoFooter.KeihiYosanColumn.ColumnName)
        End Function

        Public Sub SetKeihiYosanNull()
            Me(Me.tableC_ZaiDaichoFooter.KeihiYosanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihiYosanJissekiSagakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDaichoFooter.KeihiYosanJissekiSagakuColumn.ColumnName)
        End Function

        Public Sub SetKeihiYosanJissekiSagakuNull()
            Me(Me.tableC_ZaiDaichoFooter.KeihiYosanJissekiSagakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihiYosanShokaRateNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDaichoFooter.KeihiYosanShokaRateColumn.ColumnName)
        End Function

        Public Sub SetKeihiYosanShokaRateNull()
            Me(Me.tableC_ZaiDaichoFooter.KeihiYosanShokaRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalYosanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDaichoFooter.TotalYosanColumn.ColumnName)
        End Function

        Public Sub SetTotalYosanNull()
            Me(Me.tableC_ZaiDaichoFooter.TotalYosanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalYosanJissekiSagakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDaichoFooter.TotalYosanJissekiSagakuColumn.ColumnName)
        End Function

        Public Sub SetTotalYosanJissekiSagakuNull()
            Me(Me.tableC_ZaiDaichoFooter.TotalYosanJissekiSagakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalYosanShokaRateNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDaichoFooter.TotalYosanShokaRateColumn.ColumnName)
        End Function

        Public Sub SetTotalYosanShokaRateNull()
            Me(Me.tableC_ZaiDaichoFooter.TotalYosanShokaRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.Diagnostics.DebuggerStepThrough()>
    Public Class C_ZaiDaichoFooterRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As C_ZaiDaichoFooterRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As C_ZaiDaichoFooterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As C_ZaiDaichoFooterRow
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
