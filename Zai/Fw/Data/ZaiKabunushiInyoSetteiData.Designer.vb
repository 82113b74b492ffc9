Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library

<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.ComponentModel.ToolboxItem(True), _
 System.Diagnostics.DebuggerStepThrough()> Public Class ZaiKabunushiInyoSetteiData
	Inherits DataSet

	Public Const TypeDataSetId As String = "ZaiKabunushiInyoSetteiData"

	Private tableM_ZaiKabunushiInyoSettei As M_ZaiKabunushiInyoSetteiDataTable

	''' <summary>
	''' 標準コンストラクタ
	''' </summary>
	Public Sub New()
		MyBase.New()
		Me.InitClass()
		Dim schemaChangedHandler As ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
		AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
		AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
	End Sub

	''' <summary>
	''' シリアライズの制約
	''' </summary>
	''' <param name="info">シリアライズする情報が入るオブジェクト</param>
	''' <param name="context">ストリームの開始/終了</param>
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
		If (strSchema IsNot Nothing) Then
			Dim ds As New DataSet()
			ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
			If (ds.Tables("M_ZaiKabunushiInyoSettei") IsNot Nothing) Then MyBase.Tables.Add(New M_ZaiKabunushiInyoSetteiDataTable(ds.Tables("M_ZaiKabunushiInyoSettei")))
			Me.DataSetName = ds.DataSetName
			Me.Prefix = ds.Prefix
			Me.Namespace = ds.Namespace
			Me.Locale = ds.Locale
			Me.CaseSensitive = ds.CaseSensitive
			Me.EnforceConstraints = ds.EnforceConstraints
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			Me.InitVars()
		Else
			Me.InitClass()
		End If
		MyBase.GetSerializationData(info, context)
		Dim schemaChangedHandler As ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
		AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
		AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
	End Sub

	''' <summary>
	''' テーブルM_ZaiKabunushiInyoSetteiテーブル
	''' </summary>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
	 System.ComponentModel.Browsable(False)> Public ReadOnly Property M_ZaiKabunushiInyoSettei() As M_ZaiKabunushiInyoSetteiDataTable
		Get
			Return Me.tableM_ZaiKabunushiInyoSettei
		End Get
	End Property

	''' <summary>
	''' クローン
	''' </summary>
	Public Overrides Function Clone() As DataSet
		Dim cln As ZaiKabunushiInyoSetteiData = CType(MyBase.Clone(), ZaiKabunushiInyoSetteiData)
		cln.InitVars()
		Return cln
	End Function

	''' <summary>
	''' テーブルシリアライズ
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	''' <summary>
	''' リレーションシリアライズ
	''' </summary>
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	''' <summary>
	''' XMLシリアライズ READ
	''' </summary>
	Protected Overrides Sub ReadXmlSerializable(ByVal reader As Xml.XmlReader)
		MyBase.Reset()
		Dim ds As New DataSet()
		ds.ReadXml(reader)
		If (ds.Tables("M_ZaiKabunushiInyoSettei") IsNot Nothing) Then MyBase.Tables.Add(New M_ZaiKabunushiInyoSetteiDataTable(ds.Tables("M_ZaiKabunushiInyoSettei")))
		Me.DataSetName = ds.DataSetName
		Me.Prefix = ds.Prefix
		Me.Namespace = ds.Namespace
		Me.Locale = ds.Locale
		Me.CaseSensitive = ds.CaseSensitive
		Me.EnforceConstraints = ds.EnforceConstraints
		Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
		Me.InitVars()
	End Sub

	''' <summary>
	''' XMLシリアライズ SCHEMA
	''' </summary>
	Protected Overrides Function GetSchemaSerializable() As Xml.Schema.XmlSchema
		Dim stream As New IO.MemoryStream()
		Me.WriteXmlSchema(New Xml.XmlTextWriter(stream, Nothing))
		stream.Position = 0
		Return Xml.Schema.XmlSchema.Read(New Xml.XmlTextReader(stream), Nothing)
	End Function

	''' <summary>
	''' 変数初期化
	''' </summary>
	Friend Sub InitVars()
		Me.tableM_ZaiKabunushiInyoSettei = CType(MyBase.Tables("M_ZaiKabunushiInyoSettei"), M_ZaiKabunushiInyoSetteiDataTable)
		If (Me.tableM_ZaiKabunushiInyoSettei IsNot Nothing) Then Me.tableM_ZaiKabunushiInyoSettei.InitVars()
	End Sub

	''' <summary>
	''' クラス初期化
	''' </summary>
	Private Sub InitClass()
		MyBase.DataSetName = ZaiKabunushiInyoSetteiData.TypeDataSetId
		MyBase.Prefix = ""
		MyBase.Locale = New System.Globalization.CultureInfo("en-US")
		MyBase.CaseSensitive = False
		MyBase.EnforceConstraints = True
		Me.tableM_ZaiKabunushiInyoSettei = New M_ZaiKabunushiInyoSetteiDataTable()
		MyBase.Tables.Add(Me.tableM_ZaiKabunushiInyoSettei)
	End Sub

	''' <summary>
	''' シリアライズ
	''' </summary>
	Private Function ShouldSerializeM_ZaiKabunushiInyoSettei() As Boolean
		Return False
	End Function

	''' <summary>
	''' スキーマ変更
	''' </summary>
	Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
		If (e.Action = ComponentModel.CollectionChangeAction.Remove) Then Me.InitVars()
	End Sub

	''' <summary>
	''' M_ZaiKabunushiInyoSetteiテーブル
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class M_ZaiKabunushiInyoSetteiDataTable
		Inherits DataTable
		Implements System.Collections.IEnumerable

		Private columnJimushoID As DataColumn

		Private columnColumnID As DataColumn

		Private columnRowID As DataColumn

		Private columnRenban As DataColumn

		Private columnInyoSetteiShurui As DataColumn

		Private columnSeifuKbn As DataColumn

		Private columnFukusuSetteiKetsugoKbn As DataColumn

		Private columnKariKamokuKbn As DataColumn

		Private columnKariSettei As DataColumn

		Private columnKariIcchiKbn As DataColumn

		Private columnKashiKamokuKbn As DataColumn

		Private columnKashiSettei As DataColumn

		Private columnKashiIcchiKbn As DataColumn

		Private columnZandakaKbn As DataColumn

		Private columnZandakaSettei As DataColumn

		Private columnRowVersion As DataColumn

		Private columnLastUpdateUserID As DataColumn

		Private columnLastUpdateTime As DataColumn

		Friend Sub New()
			MyBase.New("M_ZaiKabunushiInyoSettei")
			Me.InitClass()
		End Sub

		Friend Sub New(ByVal table As DataTable)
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

		<System.ComponentModel.Browsable(False)> Public ReadOnly Property Count() As Integer
			Get
				Return MyBase.Rows.Count
			End Get
		End Property

		Friend ReadOnly Property JimushoIDColumn() As DataColumn
			Get
				Return Me.columnJimushoID
			End Get
		End Property

		Friend ReadOnly Property ColumnIDColumn() As DataColumn
			Get
				Return Me.columnColumnID
			End Get
		End Property

		Friend ReadOnly Property RowIDColumn() As DataColumn
			Get
				Return Me.columnRowID
			End Get
		End Property

		Friend ReadOnly Property RenbanColumn() As DataColumn
			Get
				Return Me.columnRenban
			End Get
		End Property

		Friend ReadOnly Property InyoSetteiShuruiColumn() As DataColumn
			Get
				Return Me.columnInyoSetteiShurui
			End Get
		End Property

		Friend ReadOnly Property SeifuKbnColumn() As DataColumn
			Get
				Return Me.columnSeifuKbn
			End Get
		End Property

		Friend ReadOnly Property FukusuSetteiKetsugoKbnColumn() As DataColumn
			Get
				Return Me.columnFukusuSetteiKetsugoKbn
			End Get
		End Property

		Friend ReadOnly Property KariKamokuKbnColumn() As DataColumn
			Get
				Return Me.columnKariKamokuKbn
			End Get
		End Property

		Friend ReadOnly Property KariSetteiColumn() As DataColumn
			Get
				Return Me.columnKariSettei
			End Get
		End Property

		Friend ReadOnly Property KariIcchiKbnColumn() As DataColumn
			Get
				Return Me.columnKariIcchiKbn
			End Get
		End Property

		Friend ReadOnly Property KashiKamokuKbnColumn() As DataColumn
			Get
				Return Me.columnKashiKamokuKbn
			End Get
		End Property

		Friend ReadOnly Property KashiSetteiColumn() As DataColumn
			Get
				Return Me.columnKashiSettei
			End Get
		End Property

		Friend ReadOnly Property KashiIcchiKbnColumn() As DataColumn
			Get
				Return Me.columnKashiIcchiKbn
			End Get
		End Property

		Friend ReadOnly Property ZandakaKbnColumn() As DataColumn
			Get
				Return Me.columnZandakaKbn
			End Get
		End Property

		Friend ReadOnly Property ZandakaSetteiColumn() As DataColumn
			Get
				Return Me.columnZandakaSettei
			End Get
		End Property

		Friend ReadOnly Property RowVersionColumn() As DataColumn
			Get
				Return Me.columnRowVersion
			End Get
		End Property

		Friend ReadOnly Property LastUpdateUserIDColumn() As DataColumn
			Get
				Return Me.columnLastUpdateUserID
			End Get
		End Property

		Friend ReadOnly Property LastUpdateTimeColumn() As DataColumn
			Get
				Return Me.columnLastUpdateTime
			End Get
		End Property

		Public Default ReadOnly Property Item(ByVal index As Integer) As M_ZaiKabunushiInyoSetteiRow
			Get
				Return CType(MyBase.Rows(index), M_ZaiKabunushiInyoSetteiRow)
			End Get
		End Property

		Public Event M_ZaiKabunushiInyoSetteiRowChanged As M_ZaiKabunushiInyoSetteiRowChangeEventHandler

		Public Event M_ZaiKabunushiInyoSetteiRowChanging As M_ZaiKabunushiInyoSetteiRowChangeEventHandler

		Public Event M_ZaiKabunushiInyoSetteiRowDeleted As M_ZaiKabunushiInyoSetteiRowChangeEventHandler

		Public Event M_ZaiKabunushiInyoSetteiRowDeleting As M_ZaiKabunushiInyoSetteiRowChangeEventHandler

		Public Overloads Sub AddM_ZaiKabunushiInyoSetteiRow(ByVal row As M_ZaiKabunushiInyoSetteiRow)
			MyBase.Rows.Add(row)
		End Sub

		Public Overloads Function AddM_ZaiKabunushiInyoSetteiRow(ByVal JimushoID As String, ByVal ColumnID As String, ByVal RowID As Integer, ByVal Renban As Integer, ByVal InyoSetteiShurui As String, ByVal SeifuKbn As String, ByVal FukusuSetteiKetsugoKbn As String, ByVal KariKamokuKbn As String, ByVal KariSettei As String, ByVal KariIcchiKbn As String, ByVal KashiKamokuKbn As String, ByVal KashiSettei As String, ByVal KashiIcchiKbn As String, ByVal ZandakaKbn As String, ByVal ZandakaSettei As String, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_ZaiKabunushiInyoSetteiRow
			Dim rowM_ZaiKabunushiInyoSetteiRow As M_ZaiKabunushiInyoSetteiRow = CType(MyBase.NewRow, M_ZaiKabunushiInyoSetteiRow)
			rowM_ZaiKabunushiInyoSetteiRow.ItemArray = New Object() {JimushoID, ColumnID, RowID, Renban, InyoSetteiShurui, SeifuKbn, FukusuSetteiKetsugoKbn, KariKamokuKbn, KariSettei, KariIcchiKbn, KashiKamokuKbn, KashiSettei, KashiIcchiKbn, ZandakaKbn, ZandakaSettei, RowVersion, LastUpdateUserID, LastUpdateTime}
			MyBase.Rows.Add(rowM_ZaiKabunushiInyoSetteiRow)
			Return rowM_ZaiKabunushiInyoSetteiRow
		End Function

		Public Function FindByJimushoIDColumnIDRowIDRenban(ByVal JimushoID As String, ByVal ColumnID As String, ByVal RowID As Integer, ByVal Renban As Integer) As M_ZaiKabunushiInyoSetteiRow
			Return CType(MyBase.Rows.Find(New Object() {JimushoID, ColumnID, RowID, Renban}), M_ZaiKabunushiInyoSetteiRow)
		End Function

		Public Function GetEnumerator() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
			Return MyBase.Rows.GetEnumerator()
		End Function

		Public Overrides Function Clone() As DataTable
			Dim cln As M_ZaiKabunushiInyoSetteiDataTable = CType(MyBase.Clone(), M_ZaiKabunushiInyoSetteiDataTable)
			cln.InitVars()
			Return cln
		End Function

		Protected Overrides Function CreateInstance() As DataTable
			Return New M_ZaiKabunushiInyoSetteiDataTable()
		End Function

		Friend Sub InitVars()
			Me.columnJimushoID = MyBase.Columns("JimushoID")
			Me.columnColumnID = MyBase.Columns("ColumnID")
			Me.columnRowID = MyBase.Columns("RowID")
			Me.columnRenban = MyBase.Columns("Renban")
			Me.columnInyoSetteiShurui = MyBase.Columns("InyoSetteiShurui")
			Me.columnSeifuKbn = MyBase.Columns("SeifuKbn")
			Me.columnFukusuSetteiKetsugoKbn = MyBase.Columns("FukusuSetteiKetsugoKbn")
			Me.columnKariKamokuKbn = MyBase.Columns("KariKamokuKbn")
			Me.columnKariSettei = MyBase.Columns("KariSettei")
			Me.columnKariIcchiKbn = MyBase.Columns("KariIcchiKbn")
			Me.columnKashiKamokuKbn = MyBase.Columns("KashiKamokuKbn")
			Me.columnKashiSettei = MyBase.Columns("KashiSettei")
			Me.columnKashiIcchiKbn = MyBase.Columns("KashiIcchiKbn")
			Me.columnZandakaKbn = MyBase.Columns("ZandakaKbn")
			Me.columnZandakaSettei = MyBase.Columns("ZandakaSettei")
			Me.columnRowVersion = MyBase.Columns("RowVersion")
			Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
			Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
		End Sub

		Private Sub InitClass()
			Me.columnJimushoID = New DataColumn("JimushoID", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnJimushoID)
			Me.columnColumnID = New DataColumn("ColumnID", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnColumnID)
			Me.columnRowID = New DataColumn("RowID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRowID)
			Me.columnRenban = New DataColumn("Renban", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRenban)
			Me.columnInyoSetteiShurui = New DataColumn("InyoSetteiShurui", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnInyoSetteiShurui)
			Me.columnSeifuKbn = New DataColumn("SeifuKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnSeifuKbn)
			Me.columnFukusuSetteiKetsugoKbn = New DataColumn("FukusuSetteiKetsugoKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnFukusuSetteiKetsugoKbn)
			Me.columnKariKamokuKbn = New DataColumn("KariKamokuKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnKariKamokuKbn)
			Me.columnKariSettei = New DataColumn("KariSettei", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnKariSettei)
			Me.columnKariIcchiKbn = New DataColumn("KariIcchiKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnKariIcchiKbn)
			Me.columnKashiKamokuKbn = New DataColumn("KashiKamokuKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnKashiKamokuKbn)
			Me.columnKashiSettei = New DataColumn("KashiSettei", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnKashiSettei)
			Me.columnKashiIcchiKbn = New DataColumn("KashiIcchiKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnKashiIcchiKbn)
			Me.columnZandakaKbn = New DataColumn("ZandakaKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnZandakaKbn)
			Me.columnZandakaSettei = New DataColumn("ZandakaSettei", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnZandakaSettei)
			Me.columnRowVersion = New DataColumn("RowVersion", GetType(Byte()), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRowVersion)
			Me.columnLastUpdateUserID = New DataColumn("LastUpdateUserID", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnLastUpdateUserID)
			Me.columnLastUpdateTime = New DataColumn("LastUpdateTime", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnLastUpdateTime)
			Me.Constraints.Add(New UniqueConstraint("ZaiKabunushiInyoSetteiDataKey1", New DataColumn() {Me.columnJimushoID, Me.columnColumnID, Me.columnRowID, Me.columnRenban}, True))
			Me.columnJimushoID.AllowDBNull = False
			Me.columnColumnID.AllowDBNull = False
			Me.columnRowID.AllowDBNull = False
			Me.columnRenban.AllowDBNull = False
			Me.columnRowVersion.ReadOnly = True
		End Sub

		Public Function NewM_ZaiKabunushiInyoSetteiRow() As M_ZaiKabunushiInyoSetteiRow
			Return CType(MyBase.NewRow(), M_ZaiKabunushiInyoSetteiRow)
		End Function

		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New M_ZaiKabunushiInyoSetteiRow(builder)
		End Function

		Protected Overrides Function GetRowType() As System.Type
			Return GetType(M_ZaiKabunushiInyoSetteiRow)
		End Function

		Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			If (Not (Me.M_ZaiKabunushiInyoSetteiRowChangedEvent) Is Nothing) Then
				RaiseEvent M_ZaiKabunushiInyoSetteiRowChanged(Me, New M_ZaiKabunushiInyoSetteiRowChangeEvent(CType(e.Row, M_ZaiKabunushiInyoSetteiRow), e.Action))
			End If
		End Sub

		Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			If (Not (Me.M_ZaiKabunushiInyoSetteiRowChangingEvent) Is Nothing) Then
				RaiseEvent M_ZaiKabunushiInyoSetteiRowChanging(Me, New M_ZaiKabunushiInyoSetteiRowChangeEvent(CType(e.Row, M_ZaiKabunushiInyoSetteiRow), e.Action))
			End If
		End Sub

		Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			If (Not (Me.M_ZaiKabunushiInyoSetteiRowDeletedEvent) Is Nothing) Then
				RaiseEvent M_ZaiKabunushiInyoSetteiRowDeleted(Me, New M_ZaiKabunushiInyoSetteiRowChangeEvent(CType(e.Row, M_ZaiKabunushiInyoSetteiRow), e.Action))
			End If
		End Sub

		Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			If (Not (Me.M_ZaiKabunushiInyoSetteiRowDeletingEvent) Is Nothing) Then
				RaiseEvent M_ZaiKabunushiInyoSetteiRowDeleting(Me, New M_ZaiKabunushiInyoSetteiRowChangeEvent(CType(e.Row, M_ZaiKabunushiInyoSetteiRow), e.Action))
			End If
		End Sub

		Public Sub RemoveM_ZaiKabunushiInyoSetteiRow(ByVal row As M_ZaiKabunushiInyoSetteiRow)
			MyBase.Rows.Remove(row)
		End Sub

	End Class

	''' <summary>
	''' M_ZaiKabunushiInyoSettei行
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class M_ZaiKabunushiInyoSetteiRow
		Inherits DataRow

		Private tableM_ZaiKabunushiInyoSettei As M_ZaiKabunushiInyoSetteiDataTable

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			Me.tableM_ZaiKabunushiInyoSettei = CType(Me.Table, M_ZaiKabunushiInyoSetteiDataTable)
		End Sub

		Public Property NJimushoID() As Object
			Get
				Return Me(Me.tableM_ZaiKabunushiInyoSettei.JimushoIDColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_ZaiKabunushiInyoSettei.JimushoIDColumn.ColumnName) = value
			End Set
		End Property

		Public Property JimushoID() As String
			Get
				Return NullReplace.NStr(Me(Me.tableM_ZaiKabunushiInyoSettei.JimushoIDColumn.ColumnName))
			End Get
			Set(ByVal value As String)
				Me(Me.tableM_ZaiKabunushiInyoSettei.JimushoIDColumn.ColumnName) = value
			End Set
		End Property

		Public Property NColumnID() As Object
			Get
				Return Me(Me.tableM_ZaiKabunushiInyoSettei.ColumnIDColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_ZaiKabunushiInyoSettei.ColumnIDColumn.ColumnName) = value
			End Set
		End Property

		Public Property ColumnID() As String
			Get
				Return NullReplace.NStr(Me(Me.tableM_ZaiKabunushiInyoSettei.ColumnIDColumn.ColumnName))
			End Get
			Set(ByVal value As String)
				Me(Me.tableM_ZaiKabunushiInyoSettei.ColumnIDColumn.ColumnName) = value
			End Set
		End Property

		Public Property NRowID() As Object
			Get
				Return Me(Me.tableM_ZaiKabunushiInyoSettei.RowIDColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_ZaiKabunushiInyoSettei.RowIDColumn.ColumnName) = value
			End Set
		End Property

		Public Property RowID() As Integer
			Get
				Return NullReplace.NInt(Me(Me.tableM_ZaiKabunushiInyoSettei.RowIDColumn.ColumnName))
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableM_ZaiKabunushiInyoSettei.RowIDColumn.ColumnName) = value
			End Set
		End Property

		Public Property NRenban() As Object
			Get
				Return Me(Me.tableM_ZaiKabunushiInyoSettei.RenbanColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_ZaiKabunushiInyoSettei.RenbanColumn.ColumnName) = value
			End Set
		End Property

		Public Property Renban() As Integer
			Get
				Return NullReplace.NInt(Me(Me.tableM_ZaiKabunushiInyoSettei.RenbanColumn.ColumnName))
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableM_ZaiKabunushiInyoSettei.RenbanColumn.ColumnName) = value
			End Set
		End Property

		Public Property NInyoSetteiShurui() As Object
			Get
				Return Me(Me.tableM_ZaiKabunushiInyoSettei.InyoSetteiShuruiColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_ZaiKabunushiInyoSettei.InyoSetteiShuruiColumn.ColumnName) = value
			End Set
		End Property

		Public Property InyoSetteiShurui() As String
			Get
				Try
					Return NullReplace.NStr(Me(Me.tableM_ZaiKabunushiInyoSettei.InyoSetteiShuruiColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableM_ZaiKabunushiInyoSettei.InyoSetteiShuruiColumn.ColumnName) = value
			End Set
		End Property

		Public Property NSeifuKbn() As Object
			Get
				Return Me(Me.tableM_ZaiKabunushiInyoSettei.SeifuKbnColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_ZaiKabunushiInyoSettei.SeifuKbnColumn.ColumnName) = value
			End Set
		End Property

		Public Property SeifuKbn() As String
			Get
				Try
					Return NullReplace.NStr(Me(Me.tableM_ZaiKabunushiInyoSettei.SeifuKbnColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableM_ZaiKabunushiInyoSettei.SeifuKbnColumn.ColumnName) = value
			End Set
		End Property

		Public Property NFukusuSetteiKetsugoKbn() As Object
			Get
				Return Me(Me.tableM_ZaiKabunushiInyoSettei.FukusuSetteiKetsugoKbnColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_ZaiKabunushiInyoSettei.FukusuSetteiKetsugoKbnColumn.ColumnName) = value
			End Set
		End Property

		Public Property FukusuSetteiKetsugoKbn() As String
			Get
				Try
					Return NullReplace.NStr(Me(Me.tableM_ZaiKabunushiInyoSettei.FukusuSetteiKetsugoKbnColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableM_ZaiKabunushiInyoSettei.FukusuSetteiKetsugoKbnColumn.ColumnName) = value
			End Set
		End Property

		Public Property NKariKamokuKbn() As Object
			Get
				Return Me(Me.tableM_ZaiKabunushiInyoSettei.KariKamokuKbnColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_ZaiKabunushiInyoSettei.KariKamokuKbnColumn.ColumnName) = value
			End Set
		End Property

		Public Property KariKamokuKbn() As String
			Get
				Try
					Return NullReplace.NStr(Me(Me.tableM_ZaiKabunushiInyoSettei.KariKamokuKbnColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableM_ZaiKabunushiInyoSettei.KariKamokuKbnColumn.ColumnName) = value
			End Set
		End Property

		Public Property NKariSettei() As Object
			Get
				Return Me(Me.tableM_ZaiKabunushiInyoSettei.KariSetteiColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_ZaiKabunushiInyoSettei.KariSetteiColumn.ColumnName) = value
			End Set
		End Property

		Public Property KariSettei() As String
			Get
				Try
					Return NullReplace.NStr(Me(Me.tableM_ZaiKabunushiInyoSettei.KariSetteiColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableM_ZaiKabunushiInyoSettei.KariSetteiColumn.ColumnName) = value
			End Set
		End Property

		Public Property NKariIcchiKbn() As Object
			Get
				Return Me(Me.tableM_ZaiKabunushiInyoSettei.KariIcchiKbnColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_ZaiKabunushiInyoSettei.KariIcchiKbnColumn.ColumnName) = value
			End Set
		End Property

		Public Property KariIcchiKbn() As String
			Get
				Try
					Return NullReplace.NStr(Me(Me.tableM_ZaiKabunushiInyoSettei.KariIcchiKbnColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableM_ZaiKabunushiInyoSettei.KariIcchiKbnColumn.ColumnName) = value
			End Set
		End Property

		Public Property NKashiKamokuKbn() As Object
			Get
				Return Me(Me.tableM_ZaiKabunushiInyoSettei.KashiKamokuKbnColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_ZaiKabunushiInyoSettei.KashiKamokuKbnColumn.ColumnName) = value
			End Set
		End Property

		Public Property KashiKamokuKbn() As String
			Get
				Try
					Return NullReplace.NStr(Me(Me.tableM_ZaiKabunushiInyoSettei.KashiKamokuKbnColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableM_ZaiKabunushiInyoSettei.KashiKamokuKbnColumn.ColumnName) = value
			End Set
		End Property

		Public Property NKashiSettei() As Object
			Get
				Return Me(Me.tableM_ZaiKabunushiInyoSettei.KashiSetteiColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_ZaiKabunushiInyoSettei.KashiSetteiColumn.ColumnName) = value
			End Set
		End Property

		Public Property KashiSettei() As String
			Get
				Try
					Return NullReplace.NStr(Me(Me.tableM_ZaiKabunushiInyoSettei.KashiSetteiColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableM_ZaiKabunushiInyoSettei.KashiSetteiColumn.ColumnName) = value
			End Set
		End Property

		Public Property NKashiIcchiKbn() As Object
			Get
				Return Me(Me.tableM_ZaiKabunushiInyoSettei.KashiIcchiKbnColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_ZaiKabunushiInyoSettei.KashiIcchiKbnColumn.ColumnName) = value
			End Set
		End Property

		Public Property KashiIcchiKbn() As String
			Get
				Try
					Return NullReplace.NStr(Me(Me.tableM_ZaiKabunushiInyoSettei.KashiIcchiKbnColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableM_ZaiKabunushiInyoSettei.KashiIcchiKbnColumn.ColumnName) = value
			End Set
		End Property

		Public Property NZandakaKbn() As Object
			Get
				Return Me(Me.tableM_ZaiKabunushiInyoSettei.ZandakaKbnColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_ZaiKabunushiInyoSettei.ZandakaKbnColumn.ColumnName) = value
			End Set
		End Property

		Public Property ZandakaKbn() As String
			Get
				Try
					Return NullReplace.NStr(Me(Me.tableM_ZaiKabunushiInyoSettei.ZandakaKbnColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableM_ZaiKabunushiInyoSettei.ZandakaKbnColumn.ColumnName) = value
			End Set
		End Property

		Public Property NZandakaSettei() As Object
			Get
				Return Me(Me.tableM_ZaiKabunushiInyoSettei.ZandakaSetteiColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_ZaiKabunushiInyoSettei.ZandakaSetteiColumn.ColumnName) = value
			End Set
		End Property

		Public Property ZandakaSettei() As String
			Get
				Try
					Return NullReplace.NStr(Me(Me.tableM_ZaiKabunushiInyoSettei.ZandakaSetteiColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableM_ZaiKabunushiInyoSettei.ZandakaSetteiColumn.ColumnName) = value
			End Set
		End Property

		Public Property NRowVersion() As Object
			Get
				Return Me(Me.tableM_ZaiKabunushiInyoSettei.RowVersionColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_ZaiKabunushiInyoSettei.RowVersionColumn.ColumnName) = value
			End Set
		End Property

		Public Property RowVersion() As Byte()
			Get
				Try
					Return CType(Me(Me.tableM_ZaiKabunushiInyoSettei.RowVersionColumn.ColumnName), Byte())
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set(ByVal value As Byte())
				Me(Me.tableM_ZaiKabunushiInyoSettei.RowVersionColumn.ColumnName) = value
			End Set
		End Property

		Public Property NLastUpdateUserID() As Object
			Get
				Return Me(Me.tableM_ZaiKabunushiInyoSettei.LastUpdateUserIDColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_ZaiKabunushiInyoSettei.LastUpdateUserIDColumn.ColumnName) = value
			End Set
		End Property

		Public Property LastUpdateUserID() As String
			Get
				Try
					Return NullReplace.NStr(Me(Me.tableM_ZaiKabunushiInyoSettei.LastUpdateUserIDColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableM_ZaiKabunushiInyoSettei.LastUpdateUserIDColumn.ColumnName) = value
			End Set
		End Property

		Public Property NLastUpdateTime() As Object
			Get
				Return Me(Me.tableM_ZaiKabunushiInyoSettei.LastUpdateTimeColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_ZaiKabunushiInyoSettei.LastUpdateTimeColumn.ColumnName) = value
			End Set
		End Property

		Public Property LastUpdateTime() As Date
			Get
				Try
					Return CType(Me(Me.tableM_ZaiKabunushiInyoSettei.LastUpdateTimeColumn.ColumnName), Date)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set(ByVal value As Date)
				Me(Me.tableM_ZaiKabunushiInyoSettei.LastUpdateTimeColumn.ColumnName) = value
			End Set
		End Property

		Public Function IsInyoSetteiShuruiNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKabunushiInyoSettei.InyoSetteiShuruiColumn.ColumnName)
		End Function

		Public Sub SetInyoSetteiShuruiNull()
			Me(Me.tableM_ZaiKabunushiInyoSettei.InyoSetteiShuruiColumn.ColumnName) = Convert.DBNull
		End Sub

		Public Function IsSeifuKbnNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKabunushiInyoSettei.SeifuKbnColumn.ColumnName)
		End Function

		Public Sub SetSeifuKbnNull()
			Me(Me.tableM_ZaiKabunushiInyoSettei.SeifuKbnColumn.ColumnName) = Convert.DBNull
		End Sub

		Public Function IsFukusuSetteiKetsugoKbnNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKabunushiInyoSettei.FukusuSetteiKetsugoKbnColumn.ColumnName)
		End Function

		Public Sub SetFukusuSetteiKetsugoKbnNull()
			Me(Me.tableM_ZaiKabunushiInyoSettei.FukusuSetteiKetsugoKbnColumn.ColumnName) = Convert.DBNull
		End Sub

		Public Function IsKariKamokuKbnNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKabunushiInyoSettei.KariKamokuKbnColumn.ColumnName)
		End Function

		Public Sub SetKariKamokuKbnNull()
			Me(Me.tableM_ZaiKabunushiInyoSettei.KariKamokuKbnColumn.ColumnName) = Convert.DBNull
		End Sub

		Public Function IsKariSetteiNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKabunushiInyoSettei.KariSetteiColumn.ColumnName)
		End Function

		Public Sub SetKariSetteiNull()
			Me(Me.tableM_ZaiKabunushiInyoSettei.KariSetteiColumn.ColumnName) = Convert.DBNull
		End Sub

		Public Function IsKariIcchiKbnNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKabunushiInyoSettei.KariIcchiKbnColumn.ColumnName)
		End Function

		Public Sub SetKariIcchiKbnNull()
			Me(Me.tableM_ZaiKabunushiInyoSettei.KariIcchiKbnColumn.ColumnName) = Convert.DBNull
		End Sub

		Public Function IsKashiKamokuKbnNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKabunushiInyoSettei.KashiKamokuKbnColumn.ColumnName)
		End Function

		Public Sub SetKashiKamokuKbnNull()
			Me(Me.tableM_ZaiKabunushiInyoSettei.KashiKamokuKbnColumn.ColumnName) = Convert.DBNull
		End Sub

		Public Function IsKashiSetteiNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKabunushiInyoSettei.KashiSetteiColumn.ColumnName)
		End Function

		Public Sub SetKashiSetteiNull()
			Me(Me.tableM_ZaiKabunushiInyoSettei.KashiSetteiColumn.ColumnName) = Convert.DBNull
		End Sub

		Public Function IsKashiIcchiKbnNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKabunushiInyoSettei.KashiIcchiKbnColumn.ColumnName)
		End Function

		Public Sub SetKashiIcchiKbnNull()
			Me(Me.tableM_ZaiKabunushiInyoSettei.KashiIcchiKbnColumn.ColumnName) = Convert.DBNull
		End Sub

		Public Function IsZandakaKbnNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKabunushiInyoSettei.ZandakaKbnColumn.ColumnName)
		End Function

		Public Sub SetZandakaKbnNull()
			Me(Me.tableM_ZaiKabunushiInyoSettei.ZandakaKbnColumn.ColumnName) = Convert.DBNull
		End Sub

		Public Function IsZandakaSetteiNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKabunushiInyoSettei.ZandakaSetteiColumn.ColumnName)
		End Function

		Public Sub SetZandakaSetteiNull()
			Me(Me.tableM_ZaiKabunushiInyoSettei.ZandakaSetteiColumn.ColumnName) = Convert.DBNull
		End Sub

		Public Function IsRowVersionNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKabunushiInyoSettei.RowVersionColumn.ColumnName)
		End Function

		Public Sub SetRowVersionNull()
			Me(Me.tableM_ZaiKabunushiInyoSettei.RowVersionColumn.ColumnName) = Convert.DBNull
		End Sub

		Public Function IsLastUpdateUserIDNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKabunushiInyoSettei.LastUpdateUserIDColumn.ColumnName)
		End Function

		Public Sub SetLastUpdateUserIDNull()
			Me(Me.tableM_ZaiKabunushiInyoSettei.LastUpdateUserIDColumn.ColumnName) = Convert.DBNull
		End Sub

		Public Function IsLastUpdateTimeNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKabunushiInyoSettei.LastUpdateTimeColumn.ColumnName)
		End Function

		Public Sub SetLastUpdateTimeNull()
			Me(Me.tableM_ZaiKabunushiInyoSettei.LastUpdateTimeColumn.ColumnName) = Convert.DBNull
		End Sub

	End Class

	''' <summary>
	''' M_ZaiKabunushiInyoSettei行変更
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class M_ZaiKabunushiInyoSetteiRowChangeEvent
		Inherits EventArgs

		Private eventRow As M_ZaiKabunushiInyoSetteiRow

		Private eventAction As DataRowAction

		Public Sub New(ByVal row As M_ZaiKabunushiInyoSetteiRow, ByVal action As DataRowAction)
			MyBase.New()
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		Public ReadOnly Property Row() As M_ZaiKabunushiInyoSetteiRow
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

	Public Delegate Sub M_ZaiKabunushiInyoSetteiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_ZaiKabunushiInyoSetteiRowChangeEvent)

End Class
