Imports System.Runtime.Serialization
Imports System.Xml

Imports Jalnorex.Ixvorio.Framework.Library

<Global.System.Serializable(),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.ComponentModel.DesignerCategory("code"),
 Global.System.Diagnostics.DebuggerStepThrough()>
Public Class CmmKomonsakiZeiShinkokuInfoData
    Inherits Global.System.Data.DataSet

    Public Const TypeDataSetId As String = "CmmKomonsakiZeiShinkokuInfoData"

    Private tableM_CmmKomonsakiZeiShinkokuInfo As M_CmmKomonsakiZeiShinkokuInfoDataTable

    Public Sub New()
        MyBase.New()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    Protected Sub New(info As SerializationInfo, context As StreamingContext)
        MyBase.New()
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If (strSchema IsNot Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (ds.Tables("M_CmmKomonsakiZeiShinkokuInfo") IsNot Nothing) Then
                Me.Tables.Add(New M_CmmKomonsakiZeiShinkokuInfoDataTable(ds.Tables("M_CmmKomonsakiZeiShinkokuInfo")))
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
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),
     Global.System.ComponentModel.Browsable(False)>
    Public ReadOnly Property M_CmmKomonsakiZeiShinkokuInfo As M_CmmKomonsakiZeiShinkokuInfoDataTable
        Get
            Return Me.tableM_CmmKomonsakiZeiShinkokuInfo
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CmmKomonsakiZeiShinkokuInfoData = CType(MyBase.Clone, CmmKomonsakiZeiShinkokuInfoData)
        cln.InitVars()
        Return cln
    End Function

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Protected Overrides Sub ReadXmlSerializable(reader As Global.System.Xml.XmlReader)
        Me.Reset()
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
        ds.ReadXml(reader)
        If (ds.Tables("M_CmmKomonsakiZeiShinkokuInfo") IsNot Nothing) Then
            Me.Tables.Add(New M_CmmKomonsakiZeiShinkokuInfoDataTable(ds.Tables("M_CmmKomonsakiZeiShinkokuInfo")))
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
        Me.tableM_CmmKomonsakiZeiShinkokuInfo = CType(MyBase.Tables("M_CmmKomonsakiZeiShinkokuInfo"), M_CmmKomonsakiZeiShinkokuInfoDataTable)
        If (Me.tableM_CmmKomonsakiZeiShinkokuInfo IsNot Nothing) Then
            Me.tableM_CmmKomonsakiZeiShinkokuInfo.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        Me.Locale = New Global.System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True
        Me.tableM_CmmKomonsakiZeiShinkokuInfo = New M_CmmKomonsakiZeiShinkokuInfoDataTable()
        MyBase.Tables.Add(Me.tableM_CmmKomonsakiZeiShinkokuInfo)
    End Sub

    Private Function ShouldSerializeM_CmmKomonsakiZeiShinkokuInfo() As Boolean
        Return False
    End Function

    Private Sub SchemaChanged(sender As Object, e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub


    <Global.System.Diagnostics.DebuggerStepThrough()>
    Public Class M_CmmKomonsakiZeiShinkokuInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnJimushoID As Global.System.Data.DataColumn

        Private columnNaibuID As Global.System.Data.DataColumn

        Private columnKisu As Global.System.Data.DataColumn

        Private columnKishuHiduke As Global.System.Data.DataColumn

        Private columnKimatsuHiduke As Global.System.Data.DataColumn

        Private columnKazeiKbn As Global.System.Data.DataColumn

        Private columnKazeiUriagedaka As Global.System.Data.DataColumn

        Private columnShohizei As Global.System.Data.DataColumn

        Private columnTodokedesho1 As Global.System.Data.DataColumn

        Private columnTeishutsuDate1 As Global.System.Data.DataColumn

        Private columnTekiyoStartDate1 As Global.System.Data.DataColumn

        Private columnTodokedesho2 As Global.System.Data.DataColumn

        Private columnTeishutsuDate2 As Global.System.Data.DataColumn

        Private columnTekiyoStartDate2 As Global.System.Data.DataColumn

        Private columnTodokedesho3 As Global.System.Data.DataColumn

        Private columnTeishutsuDate3 As Global.System.Data.DataColumn

        Private columnTekiyoStartDate3 As Global.System.Data.DataColumn

        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        Private columnLastUpdateTime As Global.System.Data.DataColumn

        Friend Sub New()
            MyBase.New("M_CmmKomonsakiZeiShinkokuInfo")
            Me.InitClass()
        End Sub

        Friend Sub New(table As Global.System.Data.DataTable)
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

        <Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property JimushoIDColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property

        Friend ReadOnly Property NaibuIDColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property

        Friend ReadOnly Property KisuColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnKisu
            End Get
        End Property

        Friend ReadOnly Property KishuHidukeColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnKishuHiduke
            End Get
        End Property

        Friend ReadOnly Property KimatsuHidukeColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsuHiduke
            End Get
        End Property

        Friend ReadOnly Property KazeiKbnColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiKbn
            End Get
        End Property

        Friend ReadOnly Property KazeiUriagedakaColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriagedaka
            End Get
        End Property

        Friend ReadOnly Property ShohizeiColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizei
            End Get
        End Property

        Friend ReadOnly Property Todokedesho1Column As Global.System.Data.DataColumn
            Get
                Return Me.columnTodokedesho1
            End Get
        End Property

        Friend ReadOnly Property TeishutsuDate1Column As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuDate1
            End Get
        End Property

        Friend ReadOnly Property TekiyoStartDate1Column As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoStartDate1
            End Get
        End Property

        Friend ReadOnly Property Todokedesho2Column As Global.System.Data.DataColumn
            Get
                Return Me.columnTodokedesho2
            End Get
        End Property

        Friend ReadOnly Property TeishutsuDate2Column As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuDate2
            End Get
        End Property

        Friend ReadOnly Property TekiyoStartDate2Column As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoStartDate2
            End Get
        End Property

        Friend ReadOnly Property Todokedesho3Column As Global.System.Data.DataColumn
            Get
                Return Me.columnTodokedesho3
            End Get
        End Property

        Friend ReadOnly Property TeishutsuDate3Column As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuDate3
            End Get
        End Property

        Friend ReadOnly Property TekiyoStartDate3Column As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoStartDate3
            End Get
        End Property

        Friend ReadOnly Property RowVersionColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        Friend ReadOnly Property LastUpdateUserIDColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        Friend ReadOnly Property LastUpdateTimeColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As M_CmmKomonsakiZeiShinkokuInfoRow
            Get
                Return CType(Me.Rows(index), M_CmmKomonsakiZeiShinkokuInfoRow)
            End Get
        End Property

        Public Event M_CmmKomonsakiZeiShinkokuInfoRowChanged As M_CmmKomonsakiZeiShinkokuInfoRowChangeEventHandler

        Public Event M_CmmKomonsakiZeiShinkokuInfoRowChanging As M_CmmKomonsakiZeiShinkokuInfoRowChangeEventHandler

        Public Event M_CmmKomonsakiZeiShinkokuInfoRowDeleted As M_CmmKomonsakiZeiShinkokuInfoRowChangeEventHandler

        Public Event M_CmmKomonsakiZeiShinkokuInfoRowDeleting As M_CmmKomonsakiZeiShinkokuInfoRowChangeEventHandler

        Public Overloads Sub AddM_CmmKomonsakiZeiShinkokuInfoRow(row As M_CmmKomonsakiZeiShinkokuInfoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddM_CmmKomonsakiZeiShinkokuInfoRow(JimushoID As String, NaibuID As Integer, Kisu As Integer, KishuHiduke As Date, KimatsuHiduke As Date, KazeiKbn As String, KazeiUriagedaka As Decimal, Shohizei As Decimal, Todokedesho1 As String, TeishutsuDate1 As Date, TekiyoStartDate1 As Date, Todokedesho2 As String, TeishutsuDate2 As Date, TekiyoStartDate2 As Date, Todokedesho3 As String, TeishutsuDate3 As Date, TekiyoStartDate3 As Date, RowVersion() As Byte, LastUpdateUserID As String, LastUpdateTime As Date) As M_CmmKomonsakiZeiShinkokuInfoRow
            Dim rowM_CmmKomonsakiZeiShinkokuInfoRow As M_CmmKomonsakiZeiShinkokuInfoRow = CType(Me.NewRow, M_CmmKomonsakiZeiShinkokuInfoRow)
            rowM_CmmKomonsakiZeiShinkokuInfoRow.ItemArray = New Object() {JimushoID, NaibuID, Kisu, KishuHiduke, KimatsuHiduke, KazeiKbn, KazeiUriagedaka, Shohizei, Todokedesho1, TeishutsuDate1, TekiyoStartDate1, Todokedesho2, TeishutsuDate2, TekiyoStartDate2, Todokedesho3, TeishutsuDate3, TekiyoStartDate3, RowVersion, LastUpdateUserID, LastUpdateTime}
            Me.Rows.Add(rowM_CmmKomonsakiZeiShinkokuInfoRow)
            Return rowM_CmmKomonsakiZeiShinkokuInfoRow
        End Function

        Public Function FindByJimushoIDNaibuIDKisu(JimushoID As String, NaibuID As Integer, Kisu As Integer) As M_CmmKomonsakiZeiShinkokuInfoRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, Kisu}), M_CmmKomonsakiZeiShinkokuInfoRow)
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_CmmKomonsakiZeiShinkokuInfoDataTable = CType(MyBase.Clone, M_CmmKomonsakiZeiShinkokuInfoDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_CmmKomonsakiZeiShinkokuInfoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKisu = MyBase.Columns("Kisu")
            Me.columnKishuHiduke = MyBase.Columns("KishuHiduke")
            Me.columnKimatsuHiduke = MyBase.Columns("KimatsuHiduke")
            Me.columnKazeiKbn = MyBase.Columns("KazeiKbn")
            Me.columnKazeiUriagedaka = MyBase.Columns("KazeiUriagedaka")
            Me.columnShohizei = MyBase.Columns("Shohizei")
            Me.columnTodokedesho1 = MyBase.Columns("Todokedesho1")
            Me.columnTeishutsuDate1 = MyBase.Columns("TeishutsuDate1")
            Me.columnTekiyoStartDate1 = MyBase.Columns("TekiyoStartDate1")
            Me.columnTodokedesho2 = MyBase.Columns("Todokedesho2")
            Me.columnTeishutsuDate2 = MyBase.Columns("TeishutsuDate2")
            Me.columnTekiyoStartDate2 = MyBase.Columns("TekiyoStartDate2")
            Me.columnTodokedesho3 = MyBase.Columns("Todokedesho3")
            Me.columnTeishutsuDate3 = MyBase.Columns("TeishutsuDate3")
            Me.columnTekiyoStartDate3 = MyBase.Columns("TekiyoStartDate3")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub

        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnKisu = New Global.System.Data.DataColumn("Kisu", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisu)
            Me.columnKishuHiduke = New Global.System.Data.DataColumn("KishuHiduke", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKishuHiduke)
            Me.columnKimatsuHiduke = New Global.System.Data.DataColumn("KimatsuHiduke", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKimatsuHiduke)
            Me.columnKazeiKbn = New Global.System.Data.DataColumn("KazeiKbn", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiKbn)
            Me.columnKazeiUriagedaka = New Global.System.Data.DataColumn("KazeiUriagedaka", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriagedaka)
            Me.columnShohizei = New Global.System.Data.DataColumn("Shohizei", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei)
            Me.columnTodokedesho1 = New Global.System.Data.DataColumn("Todokedesho1", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTodokedesho1)
            Me.columnTeishutsuDate1 = New Global.System.Data.DataColumn("TeishutsuDate1", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuDate1)
            Me.columnTekiyoStartDate1 = New Global.System.Data.DataColumn("TekiyoStartDate1", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoStartDate1)
            Me.columnTodokedesho2 = New Global.System.Data.DataColumn("Todokedesho2", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTodokedesho2)
            Me.columnTeishutsuDate2 = New Global.System.Data.DataColumn("TeishutsuDate2", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuDate2)
            Me.columnTekiyoStartDate2 = New Global.System.Data.DataColumn("TekiyoStartDate2", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoStartDate2)
            Me.columnTodokedesho3 = New Global.System.Data.DataColumn("Todokedesho3", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTodokedesho3)
            Me.columnTeishutsuDate3 = New Global.System.Data.DataColumn("TeishutsuDate3", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuDate3)
            Me.columnTekiyoStartDate3 = New Global.System.Data.DataColumn("TekiyoStartDate3", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoStartDate3)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("CmmKomonsakiZeiShinkokuInfoDataKey1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnKisu}, True))
            Me.columnJimushoID.AllowDBNull = False
            Me.columnNaibuID.AllowDBNull = False
            Me.columnKisu.AllowDBNull = False
            Me.columnRowVersion.ReadOnly = True
        End Sub

        Public Function NewM_CmmKomonsakiZeiShinkokuInfoRow() As M_CmmKomonsakiZeiShinkokuInfoRow
            Return CType(Me.NewRow, M_CmmKomonsakiZeiShinkokuInfoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_CmmKomonsakiZeiShinkokuInfoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_CmmKomonsakiZeiShinkokuInfoRow)
        End Function

        Protected Overrides Sub OnRowChanged(e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Me.M_CmmKomonsakiZeiShinkokuInfoRowChangedEvent IsNot Nothing) Then
                RaiseEvent M_CmmKomonsakiZeiShinkokuInfoRowChanged(Me, New M_CmmKomonsakiZeiShinkokuInfoRowChangeEvent(CType(e.Row, M_CmmKomonsakiZeiShinkokuInfoRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Me.M_CmmKomonsakiZeiShinkokuInfoRowChangingEvent IsNot Nothing) Then
                RaiseEvent M_CmmKomonsakiZeiShinkokuInfoRowChanging(Me, New M_CmmKomonsakiZeiShinkokuInfoRowChangeEvent(CType(e.Row, M_CmmKomonsakiZeiShinkokuInfoRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Me.M_CmmKomonsakiZeiShinkokuInfoRowDeletedEvent IsNot Nothing) Then
                RaiseEvent M_CmmKomonsakiZeiShinkokuInfoRowDeleted(Me, New M_CmmKomonsakiZeiShinkokuInfoRowChangeEvent(CType(e.Row, M_CmmKomonsakiZeiShinkokuInfoRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Me.M_CmmKomonsakiZeiShinkokuInfoRowDeletingEvent IsNot Nothing) Then
                RaiseEvent M_CmmKomonsakiZeiShinkokuInfoRowDeleting(Me, New M_CmmKomonsakiZeiShinkokuInfoRowChangeEvent(CType(e.Row, M_CmmKomonsakiZeiShinkokuInfoRow), e.Action))
            End If
        End Sub

        Public Sub RemoveM_CmmKomonsakiZeiShinkokuInfoRow(row As M_CmmKomonsakiZeiShinkokuInfoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class


    <Global.System.Diagnostics.DebuggerStepThrough()>
    Public Class M_CmmKomonsakiZeiShinkokuInfoRow
        Inherits Global.System.Data.DataRow

        Private tableM_CmmKomonsakiZeiShinkokuInfo As M_CmmKomonsakiZeiShinkokuInfoDataTable

        Friend Sub New(rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_CmmKomonsakiZeiShinkokuInfo = CType(MyBase.Table, M_CmmKomonsakiZeiShinkokuInfoDataTable)
        End Sub

        Public Property NJimushoID As Object
            Get
                Return CType(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.JimushoIDColumn.ColumnName), Object)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property JimushoID As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNaibuID As Object
            Get
                Return CType(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.NaibuIDColumn.ColumnName), Object)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NaibuID As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKisu As Object
            Get
                Return CType(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KisuColumn.ColumnName), Object)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KisuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Kisu As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KisuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KisuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKishuHiduke As Object
            Get
                Return CType(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KishuHidukeColumn.ColumnName), Object)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KishuHidukeColumn.ColumnName) = value
            End Set
        End Property

        Public Property KishuHiduke As Date
            Get
                Try
                    Return CDate(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KishuHidukeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KishuHidukeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKimatsuHiduke As Object
            Get
                Return CType(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KimatsuHidukeColumn.ColumnName), Object)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KimatsuHidukeColumn.ColumnName) = value
            End Set
        End Property

        Public Property KimatsuHiduke As Date
            Get
                Try
                    Return CDate(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KimatsuHidukeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KimatsuHidukeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKazeiKbn As Object
            Get
                Return CType(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KazeiKbnColumn.ColumnName), Object)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KazeiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiKbn As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KazeiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKazeiUriagedaka As Object
            Get
                Return CType(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KazeiUriagedakaColumn.ColumnName), Object)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KazeiUriagedakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriagedaka As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KazeiUriagedakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KazeiUriagedakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShohizei As Object
            Get
                Return CType(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.ShohizeiColumn.ColumnName), Object)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.ShohizeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Shohizei As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.ShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.ShohizeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NTodokedesho1 As Object
            Get
                Return CType(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.Todokedesho1Column.ColumnName), Object)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.Todokedesho1Column.ColumnName) = value
            End Set
        End Property

        Public Property Todokedesho1 As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.Todokedesho1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.Todokedesho1Column.ColumnName) = value
            End Set
        End Property

        Public Property NTeishutsuDate1 As Object
            Get
                Return CType(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TeishutsuDate1Column.ColumnName), Object)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TeishutsuDate1Column.ColumnName) = value
            End Set
        End Property

        Public Property TeishutsuDate1 As Date
            Get
                Try
                    Return CDate(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TeishutsuDate1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TeishutsuDate1Column.ColumnName) = value
            End Set
        End Property

        Public Property NTekiyoStartDate1 As Object
            Get
                Return CType(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TekiyoStartDate1Column.ColumnName), Object)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TekiyoStartDate1Column.ColumnName) = value
            End Set
        End Property

        Public Property TekiyoStartDate1 As Date
            Get
                Try
                    Return CDate(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TekiyoStartDate1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TekiyoStartDate1Column.ColumnName) = value
            End Set
        End Property

        Public Property NTodokedesho2 As Object
            Get
                Return CType(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.Todokedesho2Column.ColumnName), Object)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.Todokedesho2Column.ColumnName) = value
            End Set
        End Property

        Public Property Todokedesho2 As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.Todokedesho2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.Todokedesho2Column.ColumnName) = value
            End Set
        End Property

        Public Property NTeishutsuDate2 As Object
            Get
                Return CType(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TeishutsuDate2Column.ColumnName), Object)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TeishutsuDate2Column.ColumnName) = value
            End Set
        End Property

        Public Property TeishutsuDate2 As Date
            Get
                Try
                    Return CDate(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TeishutsuDate2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TeishutsuDate2Column.ColumnName) = value
            End Set
        End Property

        Public Property NTekiyoStartDate2 As Object
            Get
                Return CType(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TekiyoStartDate2Column.ColumnName), Object)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TekiyoStartDate2Column.ColumnName) = value
            End Set
        End Property

        Public Property TekiyoStartDate2 As Date
            Get
                Try
                    Return CDate(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TekiyoStartDate2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TekiyoStartDate2Column.ColumnName) = value
            End Set
        End Property

        Public Property NTodokedesho3 As Object
            Get
                Return CType(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.Todokedesho3Column.ColumnName), Object)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.Todokedesho3Column.ColumnName) = value
            End Set
        End Property

        Public Property Todokedesho3 As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.Todokedesho3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.Todokedesho3Column.ColumnName) = value
            End Set
        End Property

        Public Property NTeishutsuDate3 As Object
            Get
                Return CType(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TeishutsuDate3Column.ColumnName), Object)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TeishutsuDate3Column.ColumnName) = value
            End Set
        End Property

        Public Property TeishutsuDate3 As Date
            Get
                Try
                    Return CDate(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TeishutsuDate3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TeishutsuDate3Column.ColumnName) = value
            End Set
        End Property

        Public Property NTekiyoStartDate3 As Object
            Get
                Return CType(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TekiyoStartDate3Column.ColumnName), Object)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TekiyoStartDate3Column.ColumnName) = value
            End Set
        End Property

        Public Property TekiyoStartDate3 As Date
            Get
                Try
                    Return CDate(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TekiyoStartDate3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TekiyoStartDate3Column.ColumnName) = value
            End Set
        End Property

        Public Property NRowVersion As Object
            Get
                Return CType(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.RowVersionColumn.ColumnName), Object)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID As Object
            Get
                Return CType(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.LastUpdateUserIDColumn.ColumnName), Object)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime As Object
            Get
                Return CType(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.LastUpdateTimeColumn.ColumnName), Object)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateTime As Date
            Get
                Try
                    Return CDate(Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.LastUpdateTimeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsKishuHidukeNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KishuHidukeColumn.ColumnName)
        End Function

        Public Sub SetKishuHidukeNull()
            Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KishuHidukeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKimatsuHidukeNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KimatsuHidukeColumn.ColumnName)
        End Function

        Public Sub SetKimatsuHidukeNull()
            Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KimatsuHidukeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KazeiKbnColumn.ColumnName)
        End Function

        Public Sub SetKazeiKbnNull()
            Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KazeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKazeiUriagedakaNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KazeiUriagedakaColumn.ColumnName)
        End Function

        Public Sub SetKazeiUriagedakaNull()
            Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.KazeiUriagedakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiZeiShinkokuInfo.ShohizeiColumn.ColumnName)
        End Function

        Public Sub SetShohizeiNull()
            Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.ShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTodokedesho1Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiZeiShinkokuInfo.Todokedesho1Column.ColumnName)
        End Function

        Public Sub SetTodokedesho1Null()
            Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.Todokedesho1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTeishutsuDate1Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TeishutsuDate1Column.ColumnName)
        End Function

        Public Sub SetTeishutsuDate1Null()
            Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TeishutsuDate1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTekiyoStartDate1Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TekiyoStartDate1Column.ColumnName)
        End Function

        Public Sub SetTekiyoStartDate1Null()
            Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TekiyoStartDate1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTodokedesho2Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiZeiShinkokuInfo.Todokedesho2Column.ColumnName)
        End Function

        Public Sub SetTodokedesho2Null()
            Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.Todokedesho2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTeishutsuDate2Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TeishutsuDate2Column.ColumnName)
        End Function

        Public Sub SetTeishutsuDate2Null()
            Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TeishutsuDate2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTekiyoStartDate2Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TekiyoStartDate2Column.ColumnName)
        End Function

        Public Sub SetTekiyoStartDate2Null()
            Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TekiyoStartDate2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTodokedesho3Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiZeiShinkokuInfo.Todokedesho3Column.ColumnName)
        End Function

        Public Sub SetTodokedesho3Null()
            Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.Todokedesho3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTeishutsuDate3Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TeishutsuDate3Column.ColumnName)
        End Function

        Public Sub SetTeishutsuDate3Null()
            Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TeishutsuDate3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTekiyoStartDate3Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TekiyoStartDate3Column.ColumnName)
        End Function

        Public Sub SetTekiyoStartDate3Null()
            Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.TekiyoStartDate3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiZeiShinkokuInfo.RowVersionColumn.ColumnName)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiZeiShinkokuInfo.LastUpdateUserIDColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiZeiShinkokuInfo.LastUpdateTimeColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_CmmKomonsakiZeiShinkokuInfo.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class


    <Global.System.Diagnostics.DebuggerStepThrough()>
    Public Class M_CmmKomonsakiZeiShinkokuInfoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As M_CmmKomonsakiZeiShinkokuInfoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(row As M_CmmKomonsakiZeiShinkokuInfoRow, action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row As M_CmmKomonsakiZeiShinkokuInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub M_CmmKomonsakiZeiShinkokuInfoRowChangeEventHandler(sender As Object, e As M_CmmKomonsakiZeiShinkokuInfoRowChangeEvent)
End Class
