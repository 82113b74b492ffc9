Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ZaiKaikeiDataExportShijiUserData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ZaiKaikeiDataExportShijiUserData
	Inherits Global.System.Data.DataSet

    Public Const TypeDataSetId As String = "ZaiKaikeiDataExportShijiUserData"

	Private tableM_ZaiKaikeiDataExportShijiUser As M_ZaiKaikeiDataExportShijiUserDataTable

	Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Public Sub New()
		MyBase.New

		Me.BeginInit
		Me.InitClass
		Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
		AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
		AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
		Me.EndInit
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
		MyBase.New(info, context, false)
		If (Me.IsBinarySerialized(info, context) = true) Then
			Me.InitVars(false)
			Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
			AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
			AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
			Return
		End If
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
		If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
			Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
			ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
			If (Not (ds.Tables("M_ZaiKaikeiDataExportShijiUser")) Is Nothing) Then
				MyBase.Tables.Add(New M_ZaiKaikeiDataExportShijiUserDataTable(ds.Tables("M_ZaiKaikeiDataExportShijiUser")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.Prefix = ds.Prefix
			Me.Namespace = ds.Namespace
			Me.Locale = ds.Locale
			Me.CaseSensitive = ds.CaseSensitive
			Me.EnforceConstraints = ds.EnforceConstraints
			Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
			Me.InitVars
		Else
			Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
		End If
		Me.GetSerializationData(info, context)
		Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
		AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
		AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
	 Global.System.ComponentModel.Browsable(false),  _
	 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
	Public ReadOnly Property M_ZaiKaikeiDataExportShijiUser() As M_ZaiKaikeiDataExportShijiUserDataTable
		Get
			Return Me.tableM_ZaiKaikeiDataExportShijiUser
		End Get
	End Property

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
	 Global.System.ComponentModel.BrowsableAttribute(true),  _
	 Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
	Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
		Get
			Return Me._schemaSerializationMode
		End Get
		Set
			Me._schemaSerializationMode = value
		End Set
	End Property

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
	 Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
		Get
			Return MyBase.Tables
		End Get
	End Property

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
	 Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
		Get
			Return MyBase.Relations
		End Get
	End Property

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Protected Overrides Sub InitializeDerivedDataSet()
		Me.BeginInit
		Me.InitClass
		Me.EndInit
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Public Overrides Function Clone() As Global.System.Data.DataSet
		Dim cln As ZaiKaikeiDataExportShijiUserData = CType(MyBase.Clone,ZaiKaikeiDataExportShijiUserData)
		cln.InitVars
		cln.SchemaSerializationMode = Me.SchemaSerializationMode
		Return cln
	End Function

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return false
	End Function

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return false
	End Function

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
		If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
			Me.Reset
			Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
			ds.ReadXml(reader)
			If (Not (ds.Tables("M_ZaiKaikeiDataExportShijiUser")) Is Nothing) Then
				MyBase.Tables.Add(New M_ZaiKaikeiDataExportShijiUserDataTable(ds.Tables("M_ZaiKaikeiDataExportShijiUser")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.Prefix = ds.Prefix
			Me.Namespace = ds.Namespace
			Me.Locale = ds.Locale
			Me.CaseSensitive = ds.CaseSensitive
			Me.EnforceConstraints = ds.EnforceConstraints
			Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
			Me.InitVars
		Else
			Me.ReadXml(reader)
			Me.InitVars
		End If
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
		Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
		Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
		stream.Position = 0
		Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
	End Function

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Friend Overloads Sub InitVars()
		Me.InitVars(true)
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Friend Overloads Sub InitVars(ByVal initTable As Boolean)
		Me.tableM_ZaiKaikeiDataExportShijiUser = CType(MyBase.Tables("M_ZaiKaikeiDataExportShijiUser"),M_ZaiKaikeiDataExportShijiUserDataTable)
		If (initTable = true) Then
			If (Not (Me.tableM_ZaiKaikeiDataExportShijiUser) Is Nothing) Then
				Me.tableM_ZaiKaikeiDataExportShijiUser.InitVars
			End If
		End If
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Sub InitClass()
		Me.DataSetName = ZaiKaikeiDataExportShijiUserData.TypeDataSetId
		Me.Prefix = ""
		Me.EnforceConstraints = true
		Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
		Me.tableM_ZaiKaikeiDataExportShijiUser = New M_ZaiKaikeiDataExportShijiUserDataTable()
		MyBase.Tables.Add(Me.tableM_ZaiKaikeiDataExportShijiUser)
		Me.CaseSensitive = true
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Function ShouldSerializeM_ZaiKaikeiDataExportShijiUser() As Boolean
		Return false
	End Function

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
		If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
			Me.InitVars
		End If
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
		Dim ds As ZaiKaikeiDataExportShijiUserData = New ZaiKaikeiDataExportShijiUserData()
		Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
		Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
		Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
		any.Namespace = ds.Namespace
		sequence.Items.Add(any)
		type.Particle = sequence
		Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
		If xs.Contains(dsSchema.TargetNamespace) Then
			Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
			Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
			Try
				Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
				dsSchema.Write(s1)
				Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
				Do While schemas.MoveNext
					schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
					s2.SetLength(0)
					schema.Write(s2)
					If (s1.Length = s2.Length) Then
						s1.Position = 0
						s2.Position = 0
						
						Do While ((s1.Position <> s1.Length)  _
									AndAlso (s1.ReadByte = s2.ReadByte))
							
							
						Loop
						If (s1.Position = s1.Length) Then
							Return type
						End If
					End If
					
				Loop
			Finally
				If (Not (s1) Is Nothing) Then
					s1.Close
				End If
				If (Not (s2) Is Nothing) Then
					s2.Close
				End If
			End Try
		End If
		xs.Add(dsSchema)
		Return type
	End Function

	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Public Delegate Sub M_ZaiKaikeiDataExportShijiUserRowChangeEventHandler(ByVal sender As Object, ByVal e As M_ZaiKaikeiDataExportShijiUserRowChangeEvent)

	'''<summary>
	'''Represents the strongly named DataTable class.
	'''</summary>
	<Global.System.Serializable(),  _
	 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
	Partial Public Class M_ZaiKaikeiDataExportShijiUserDataTable
		Inherits Global.System.Data.TypedTableBase(Of M_ZaiKaikeiDataExportShijiUserRow)

		Private columnJimushoID As Global.System.Data.DataColumn

		Private columnUserID As Global.System.Data.DataColumn

		Private columnSerialNumber As Global.System.Data.DataColumn

		Private columnSortNumber As Global.System.Data.DataColumn

		Private columnHyodai As Global.System.Data.DataColumn

		Private columnDataKbn As Global.System.Data.DataColumn

		Private columnKessanShiwakeKbn As Global.System.Data.DataColumn

		Private columnMeisaiGokeiKbn As Global.System.Data.DataColumn

		Private columnKamokuCodeFrom As Global.System.Data.DataColumn

		Private columnHojoCodeFrom As Global.System.Data.DataColumn

        Private columnKamokuCodeTo As Global.System.Data.DataColumn

        Private columnHojoCodeTo As Global.System.Data.DataColumn

        Private columnOutputFileName As Global.System.Data.DataColumn

		Private columnRowVersion As Global.System.Data.DataColumn

		Private columnLastUpdateUserID As Global.System.Data.DataColumn

		Private columnLastUpdateTime As Global.System.Data.DataColumn

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub New()
			MyBase.New
			Me.TableName = "M_ZaiKaikeiDataExportShijiUser"
			Me.BeginInit
			Me.InitClass
			Me.EndInit
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Friend Sub New(ByVal table As Global.System.Data.DataTable)
			MyBase.New
			Me.TableName = table.TableName
			If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
				Me.CaseSensitive = table.CaseSensitive
			End If
			If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
				Me.Locale = table.Locale
			End If
			If (table.Namespace <> table.DataSet.Namespace) Then
				Me.Namespace = table.Namespace
			End If
			Me.Prefix = table.Prefix
			Me.MinimumCapacity = table.MinimumCapacity
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
			MyBase.New(info, context)
			Me.InitVars
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnJimushoID
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnUserID
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property SerialNumberColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnSerialNumber
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property SortNumberColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnSortNumber
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property HyodaiColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnHyodai
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property DataKbnColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnDataKbn
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property KessanShiwakeKbnColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnKessanShiwakeKbn
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property MeisaiGokeiKbnColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnMeisaiGokeiKbn
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property KamokuCodeFromColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnKamokuCodeFrom
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property HojoCodeFromColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnHojoCodeFrom
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property KamokuCodeToColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnKamokuCodeTo
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property HojoCodeToColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnHojoCodeTo
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property OutputFileNameColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnOutputFileName
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnRowVersion
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnLastUpdateUserID
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnLastUpdateTime
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Browsable(false)>  _
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Default ReadOnly Property Item(ByVal index As Integer) As M_ZaiKaikeiDataExportShijiUserRow
			Get
				Return CType(Me.Rows(index),M_ZaiKaikeiDataExportShijiUserRow)
			End Get
		End Property

		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Event M_ZaiKaikeiDataExportShijiUserRowChanging As M_ZaiKaikeiDataExportShijiUserRowChangeEventHandler

		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Event M_ZaiKaikeiDataExportShijiUserRowChanged As M_ZaiKaikeiDataExportShijiUserRowChangeEventHandler

		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Event M_ZaiKaikeiDataExportShijiUserRowDeleting As M_ZaiKaikeiDataExportShijiUserRowChangeEventHandler

		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Event M_ZaiKaikeiDataExportShijiUserRowDeleted As M_ZaiKaikeiDataExportShijiUserRowChangeEventHandler

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Overloads Sub AddM_ZaiKaikeiDataExportShijiUserRow(ByVal row As M_ZaiKaikeiDataExportShijiUserRow)
			Me.Rows.Add(row)
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Overloads Function AddM_ZaiKaikeiDataExportShijiUserRow( _
					ByVal JimushoID As String,  _
					ByVal UserID As String,  _
					ByVal SerialNumber As Integer,  _
					ByVal SortNumber As Integer,  _
					ByVal Hyodai As String,  _
					ByVal DataKbn As String,  _
					ByVal KessanShiwakeKbn As Boolean,  _
					ByVal MeisaiGokeiKbn As String,  _
					ByVal KamokuCodeFrom As Integer,  _
					ByVal HojoCodeFrom As String,  _
					ByVal KamokuCodeTo As Integer,  _
					ByVal HojoCodeTo As String,  _
					ByVal OutputFileName As String,  _
					ByVal RowVersion() As Byte,  _
					ByVal LastUpdateUserID As String,  _
					ByVal LastUpdateTime As Date) As M_ZaiKaikeiDataExportShijiUserRow
			Dim rowM_ZaiKaikeiDataExportShijiUserRow As M_ZaiKaikeiDataExportShijiUserRow = CType(Me.NewRow,M_ZaiKaikeiDataExportShijiUserRow)
			Dim columnValuesArray() As Object = New Object() {JimushoID, UserID, SerialNumber, SortNumber, Hyodai, DataKbn, KessanShiwakeKbn, MeisaiGokeiKbn, KamokuCodeFrom, HojoCodeFrom, KamokuCodeTo, HojoCodeTo, OutputFileName, RowVersion, LastUpdateUserID, LastUpdateTime}
			rowM_ZaiKaikeiDataExportShijiUserRow.ItemArray = columnValuesArray
			Me.Rows.Add(rowM_ZaiKaikeiDataExportShijiUserRow)
			Return rowM_ZaiKaikeiDataExportShijiUserRow
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function FindByJimushoIDUserIDSerialNumber(ByVal JimushoID As String, ByVal UserID As String, ByVal SerialNumber As Integer) As M_ZaiKaikeiDataExportShijiUserRow
			Return CType(Me.Rows.Find(New Object() {JimushoID, UserID, SerialNumber}),M_ZaiKaikeiDataExportShijiUserRow)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Overrides Function Clone() As Global.System.Data.DataTable
			Dim cln As M_ZaiKaikeiDataExportShijiUserDataTable = CType(MyBase.Clone,M_ZaiKaikeiDataExportShijiUserDataTable)
			cln.InitVars
			Return cln
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
			Return New M_ZaiKaikeiDataExportShijiUserDataTable()
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Friend Sub InitVars()
			Me.columnJimushoID = MyBase.Columns("JimushoID")
			Me.columnUserID = MyBase.Columns("UserID")
			Me.columnSerialNumber = MyBase.Columns("SerialNumber")
			Me.columnSortNumber = MyBase.Columns("SortNumber")
			Me.columnHyodai = MyBase.Columns("Hyodai")
			Me.columnDataKbn = MyBase.Columns("DataKbn")
			Me.columnKessanShiwakeKbn = MyBase.Columns("KessanShiwakeKbn")
			Me.columnMeisaiGokeiKbn = MyBase.Columns("MeisaiGokeiKbn")
			Me.columnKamokuCodeFrom = MyBase.Columns("KamokuCodeFrom")
			Me.columnHojoCodeFrom = MyBase.Columns("HojoCodeFrom")
			Me.columnKamokuCodeTo = MyBase.Columns("KamokuCodeTo")
			Me.columnHojoCodeTo = MyBase.Columns("HojoCodeTo")
			Me.columnOutputFileName = MyBase.Columns("OutputFileName")
			Me.columnRowVersion = MyBase.Columns("RowVersion")
			Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
			Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Private Sub InitClass()
			Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnJimushoID)
			Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnUserID)
			Me.columnSerialNumber = New Global.System.Data.DataColumn("SerialNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnSerialNumber)
			Me.columnSortNumber = New Global.System.Data.DataColumn("SortNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnSortNumber)
			Me.columnHyodai = New Global.System.Data.DataColumn("Hyodai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnHyodai)
			Me.columnDataKbn = New Global.System.Data.DataColumn("DataKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnDataKbn)
			Me.columnKessanShiwakeKbn = New Global.System.Data.DataColumn("KessanShiwakeKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnKessanShiwakeKbn)
			Me.columnMeisaiGokeiKbn = New Global.System.Data.DataColumn("MeisaiGokeiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnMeisaiGokeiKbn)
			Me.columnKamokuCodeFrom = New Global.System.Data.DataColumn("KamokuCodeFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnKamokuCodeFrom)
			Me.columnHojoCodeFrom = New Global.System.Data.DataColumn("HojoCodeFrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnHojoCodeFrom)
            Me.columnKamokuCodeTo = New Global.System.Data.DataColumn("KamokuCodeTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCodeTo)
            Me.columnHojoCodeTo = New Global.System.Data.DataColumn("HojoCodeTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoCodeTo)
            Me.columnOutputFileName = New Global.System.Data.DataColumn("OutputFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutputFileName)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRowVersion)
			Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnLastUpdateUserID)
			Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnLastUpdateTime)
			Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnUserID, Me.columnSerialNumber}, true))
			Me.columnJimushoID.AllowDBNull = false
			Me.columnJimushoID.MaxLength = 10
			Me.columnUserID.AllowDBNull = false
			Me.columnUserID.MaxLength = 80
			Me.columnSerialNumber.AllowDBNull = false
			Me.columnHyodai.MaxLength = 30
			Me.columnDataKbn.MaxLength = 1
			Me.columnMeisaiGokeiKbn.MaxLength = 1
			Me.columnHojoCodeFrom.MaxLength = 3
			Me.columnHojoCodeTo.MaxLength = 3
            Me.columnOutputFileName.MaxLength = 30
            Me.columnLastUpdateUserID.MaxLength = 80
			Me.CaseSensitive = true
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function NewM_ZaiKaikeiDataExportShijiUserRow() As M_ZaiKaikeiDataExportShijiUserRow
			Return CType(Me.NewRow,M_ZaiKaikeiDataExportShijiUserRow)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
			Return New M_ZaiKaikeiDataExportShijiUserRow(builder)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(M_ZaiKaikeiDataExportShijiUserRow)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			If (Not (Me.M_ZaiKaikeiDataExportShijiUserRowChangedEvent) Is Nothing) Then
				RaiseEvent M_ZaiKaikeiDataExportShijiUserRowChanged(Me, New M_ZaiKaikeiDataExportShijiUserRowChangeEvent(CType(e.Row,M_ZaiKaikeiDataExportShijiUserRow), e.Action))
			End If
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			If (Not (Me.M_ZaiKaikeiDataExportShijiUserRowChangingEvent) Is Nothing) Then
				RaiseEvent M_ZaiKaikeiDataExportShijiUserRowChanging(Me, New M_ZaiKaikeiDataExportShijiUserRowChangeEvent(CType(e.Row,M_ZaiKaikeiDataExportShijiUserRow), e.Action))
			End If
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			If (Not (Me.M_ZaiKaikeiDataExportShijiUserRowDeletedEvent) Is Nothing) Then
				RaiseEvent M_ZaiKaikeiDataExportShijiUserRowDeleted(Me, New M_ZaiKaikeiDataExportShijiUserRowChangeEvent(CType(e.Row,M_ZaiKaikeiDataExportShijiUserRow), e.Action))
			End If
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			If (Not (Me.M_ZaiKaikeiDataExportShijiUserRowDeletingEvent) Is Nothing) Then
				RaiseEvent M_ZaiKaikeiDataExportShijiUserRowDeleting(Me, New M_ZaiKaikeiDataExportShijiUserRowChangeEvent(CType(e.Row,M_ZaiKaikeiDataExportShijiUserRow), e.Action))
			End If
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub RemoveM_ZaiKaikeiDataExportShijiUserRow(ByVal row As M_ZaiKaikeiDataExportShijiUserRow)
			Me.Rows.Remove(row)
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
			Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
			Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
			Dim ds As ZaiKaikeiDataExportShijiUserData = New ZaiKaikeiDataExportShijiUserData()
			Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
			any1.Namespace = "http://www.w3.org/2001/XMLSchema"
			any1.MinOccurs = New Decimal(0)
			any1.MaxOccurs = Decimal.MaxValue
			any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
			sequence.Items.Add(any1)
			Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
			any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
			any2.MinOccurs = New Decimal(1)
			any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
			sequence.Items.Add(any2)
			Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
			attribute1.Name = "namespace"
			attribute1.FixedValue = ds.Namespace
			type.Attributes.Add(attribute1)
			Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
			attribute2.Name = "tableTypeName"
			attribute2.FixedValue = "M_ZaiKaikeiDataExportShijiUserDataTable"
			type.Attributes.Add(attribute2)
			type.Particle = sequence
			Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
			If xs.Contains(dsSchema.TargetNamespace) Then
				Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
				Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
				Try
					Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
					dsSchema.Write(s1)
					Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
					Do While schemas.MoveNext
						schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
						s2.SetLength(0)
						schema.Write(s2)
						If (s1.Length = s2.Length) Then
							s1.Position = 0
							s2.Position = 0
							
							Do While ((s1.Position <> s1.Length)  _
										AndAlso (s1.ReadByte = s2.ReadByte))
								
								
							Loop
							If (s1.Position = s1.Length) Then
								Return type
							End If
						End If
						
					Loop
				Finally
					If (Not (s1) Is Nothing) Then
						s1.Close
					End If
					If (Not (s2) Is Nothing) Then
						s2.Close
					End If
				End Try
			End If
			xs.Add(dsSchema)
			Return type
		End Function
	End Class

	'''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	Partial Public Class M_ZaiKaikeiDataExportShijiUserRow
		Inherits Global.System.Data.DataRow

		Private tableM_ZaiKaikeiDataExportShijiUser As M_ZaiKaikeiDataExportShijiUserDataTable

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
			MyBase.New(rb)
			Me.tableM_ZaiKaikeiDataExportShijiUser = CType(Me.Table,M_ZaiKaikeiDataExportShijiUserDataTable)
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJimushoID() As Object
			Get
				Return Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.JimushoIDColumn.ColumnName)
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.JimushoIDColumn.ColumnName) = value
			End Set
		End Property

        Public Property JimushoID() As String
            Get
                Return Framework.Library.NullReplace.NStr(Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NUserID() As Object
			Get
				Return Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.UserIDColumn.ColumnName)
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.UserIDColumn.ColumnName) = value
			End Set
		End Property

        Public Property UserID() As String
            Get
                Return Framework.Library.NullReplace.NStr(Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.UserIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.UserIDColumn.ColumnName) = value
            End Set
        End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NSerialNumber() As Object
			Get
				Return Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.SerialNumberColumn.ColumnName)
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.SerialNumberColumn.ColumnName) = value
			End Set
		End Property

        Public Property SerialNumber() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.SerialNumberColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.SerialNumberColumn.ColumnName) = value
            End Set
        End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NSortNumber() As Object
			Get
				Return Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.SortNumberColumn.ColumnName)
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.SortNumberColumn.ColumnName) = value
			End Set
		End Property

		Public Property SortNumber() As Integer
			Get
				Try 
					Return Framework.Library.NullReplace.NInt(Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.SortNumberColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKaikeiDataExportShijiUser' にある列 'SortNumber' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.SortNumberColumn.ColumnName) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHyodai() As Object
			Get
				Return Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.HyodaiColumn.ColumnName)
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.HyodaiColumn.ColumnName) = value
			End Set
		End Property

		Public Property Hyodai() As String
			Get
				Try 
					Return Framework.Library.NullReplace.NStr(Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.HyodaiColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKaikeiDataExportShijiUser' にある列 'Hyodai' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.HyodaiColumn.ColumnName) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NDataKbn() As Object
			Get
				Return Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.DataKbnColumn.ColumnName)
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.DataKbnColumn.ColumnName) = value
			End Set
		End Property

		Public Property DataKbn() As String
			Get
				Try 
					Return Framework.Library.NullReplace.NStr(Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.DataKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKaikeiDataExportShijiUser' にある列 'DataKbn' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.DataKbnColumn.ColumnName) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKessanShiwakeKbn() As Object
			Get
				Return Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.KessanShiwakeKbnColumn.ColumnName)
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.KessanShiwakeKbnColumn.ColumnName) = value
			End Set
		End Property

		Public Property KessanShiwakeKbn() As Boolean
			Get
				Try 
                    Return Framework.Library.NullReplace.NBool(Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.KessanShiwakeKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKaikeiDataExportShijiUser' にある列 'KessanShiwakeKbn' の値は DBNull で" & _ 
							"す。", e)
				End Try
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.KessanShiwakeKbnColumn.ColumnName) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NMeisaiGokeiKbn() As Object
			Get
				Return Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.MeisaiGokeiKbnColumn.ColumnName)
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.MeisaiGokeiKbnColumn.ColumnName) = value
			End Set
		End Property

		Public Property MeisaiGokeiKbn() As String
			Get
				Try 
                    Return Framework.Library.NullReplace.NStr(Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.MeisaiGokeiKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKaikeiDataExportShijiUser' にある列 'MeisaiGokeiKbn' の値は DBNull " & _ 
							"です。", e)
				End Try
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.MeisaiGokeiKbnColumn.ColumnName) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKamokuCodeFrom() As Object
			Get
				Return Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.KamokuCodeFromColumn.ColumnName)
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.KamokuCodeFromColumn.ColumnName) = value
			End Set
		End Property

		Public Property KamokuCodeFrom() As Integer
			Get
				Try 
					Return Framework.Library.NullReplace.NInt(Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.KamokuCodeFromColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKaikeiDataExportShijiUser' にある列 'KamokuCodeFrom' の値は DBNull で" & _ 
							"す。", e)
				End Try
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.KamokuCodeFromColumn.ColumnName) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHojoCodeFrom() As Object
			Get
				Return Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.HojoCodeFromColumn.ColumnName)
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.HojoCodeFromColumn.ColumnName) = value
			End Set
		End Property

		Public Property HojoCodeFrom() As String
			Get
				Try 
					Return Framework.Library.NullReplace.NStr(Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.HojoCodeFromColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKaikeiDataExportShijiUser' にある列 'HojoCodeFrom' の値は DBNull " & _ 
							"です。", e)
				End Try
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.HojoCodeFromColumn.ColumnName) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKamokuCodeTo() As Object
			Get
				Return Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.KamokuCodeToColumn.ColumnName)
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.KamokuCodeToColumn.ColumnName) = value
			End Set
		End Property

        Public Property KamokuCodeTo() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.KamokuCodeToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKaikeiDataExportShijiUser' にある列 'KamokuCodeTo' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.KamokuCodeToColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoCodeTo() As Object
            Get
                Return Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.HojoCodeToColumn.ColumnName)
            End Get
            Set
                Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.HojoCodeToColumn.ColumnName) = value
            End Set
        End Property

        Public Property HojoCodeTo() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.HojoCodeToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKaikeiDataExportShijiUser' にある列 'HojoCodeTo' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.HojoCodeToColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOutputFileName() As Object
            Get
                Return Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.OutputFileNameColumn.ColumnName)
            End Get
            Set
                Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.OutputFileNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property OutputFileName() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.OutputFileNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKaikeiDataExportShijiUser' にある列 'OutputFileName' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.OutputFileNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NRowVersion() As Object
			Get
				Return Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.RowVersionColumn.ColumnName)
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.RowVersionColumn.ColumnName) = value
			End Set
		End Property

		Public Property RowVersion() As Byte()
			Get
				Try 
					Return CType(Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.RowVersionColumn.ColumnName),Byte())
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKaikeiDataExportShijiUser' にある列 'RowVersion' の値は DBNull です" & _ 
							"。", e)
				End Try
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.RowVersionColumn.ColumnName) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NLastUpdateUserID() As Object
			Get
				Return Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.LastUpdateUserIDColumn.ColumnName)
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.LastUpdateUserIDColumn.ColumnName) = value
			End Set
		End Property

		Public Property LastUpdateUserID() As String
			Get
				Try 
                    Return Framework.Library.NullReplace.NStr(Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.LastUpdateUserIDColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKaikeiDataExportShijiUser' にある列 'LastUpdateUserID' の値は DBNu" & _ 
							"ll です。", e)
				End Try
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.LastUpdateUserIDColumn.ColumnName) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NLastUpdateTime() As Object
			Get
				Return Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.LastUpdateTimeColumn.ColumnName)
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.LastUpdateTimeColumn.ColumnName) = value
			End Set
		End Property

		Public Property LastUpdateTime() As Date
			Get
				Try 
					Return CType(Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.LastUpdateTimeColumn.ColumnName),Date)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKaikeiDataExportShijiUser' にある列 'LastUpdateTime' の値は DBNull " & _ 
							"です。", e)
				End Try
			End Get
			Set
				Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.LastUpdateTimeColumn.ColumnName) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsSortNumberNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKaikeiDataExportShijiUser.SortNumberColumn.ColumnName)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetSortNumberNull()
			Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.SortNumberColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsHyodaiNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKaikeiDataExportShijiUser.HyodaiColumn.ColumnName)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetHyodaiNull()
			Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.HyodaiColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsDataKbnNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKaikeiDataExportShijiUser.DataKbnColumn.ColumnName)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetDataKbnNull()
			Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.DataKbnColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsKessanShiwakeKbnNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKaikeiDataExportShijiUser.KessanShiwakeKbnColumn.ColumnName)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetKessanShiwakeKbnNull()
			Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.KessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsMeisaiGokeiKbnNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKaikeiDataExportShijiUser.MeisaiGokeiKbnColumn.ColumnName)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetMeisaiGokeiKbnNull()
			Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.MeisaiGokeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsKamokuCodeFromNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKaikeiDataExportShijiUser.KamokuCodeFromColumn.ColumnName)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetKamokuCodeFromNull()
			Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.KamokuCodeFromColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsHojoCodeFromNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKaikeiDataExportShijiUser.HojoCodeFromColumn.ColumnName)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetHojoCodeFromNull()
			Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.HojoCodeFromColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsKamokuCodeToNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKaikeiDataExportShijiUser.KamokuCodeToColumn.ColumnName)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetKamokuCodeToNull()
			Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.KamokuCodeToColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsHojoCodeToNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKaikeiDataExportShijiUser.HojoCodeToColumn.ColumnName)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetHojoCodeToNull()
			Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.HojoCodeToColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOutputFileNameNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKaikeiDataExportShijiUser.OutputFileNameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOutputFileNameNull()
            Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.OutputFileNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsRowVersionNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKaikeiDataExportShijiUser.RowVersionColumn.ColumnName)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetRowVersionNull()
			Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsLastUpdateUserIDNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKaikeiDataExportShijiUser.LastUpdateUserIDColumn.ColumnName)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetLastUpdateUserIDNull()
			Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsLastUpdateTimeNull() As Boolean
			Return Me.IsNull(Me.tableM_ZaiKaikeiDataExportShijiUser.LastUpdateTimeColumn.ColumnName)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetLastUpdateTimeNull()
			Me.Item(Me.tableM_ZaiKaikeiDataExportShijiUser.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
	End Class

	'''<summary>
	'''Row event argument class
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Public Class M_ZaiKaikeiDataExportShijiUserRowChangeEvent
		Inherits Global.System.EventArgs

		Private eventRow As M_ZaiKaikeiDataExportShijiUserRow

		Private eventAction As Global.System.Data.DataRowAction

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub New(ByVal row As M_ZaiKaikeiDataExportShijiUserRow, ByVal action As Global.System.Data.DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property Row() As M_ZaiKaikeiDataExportShijiUserRow
			Get
				Return Me.eventRow
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property Action() As Global.System.Data.DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class
End Class
