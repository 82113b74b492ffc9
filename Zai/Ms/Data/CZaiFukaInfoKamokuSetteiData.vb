' Builds a typed DataSet holding one table, C_ZaiFukaInfoKamokuSettei, with three Int32 and four
' String columns. The schema comes from one of two places. When built in code, InitClass creates
' it. When deserialized or loaded from XML, it is rebuilt from a plain DataSet and merged in, and
' then InitVars re-caches the table and column references by name. Those cached fields are the
' shared state: every row property reaches its column through them, so InitVars runs after every
' load, after Clone and on each schema removal. The table creates only typed rows, and it
' re-raises DataTable's row events as typed events carrying the row and its action.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

'''<summary>
'''typeデータセット・クラス。
'''</summary>
'''<remarks>
'''</remarks>
<System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class CZaiFukaInfoKamokuSetteiData
	Inherits System.Data.DataSet ' typed datasets should inherit from System.Data.DataSet.

	'型データセット名
	Public Const TypeDataSetId As String = "CZaiFukaInfoKamokuSetteiData"
    '格納テーブルのインスタンス
	Private tableC_ZaiFukaInfoKamokuSettei As C_ZaiFukaInfoKamokuSetteiDataTable

	'''<summary>
	'''コンストラクタ。
	'''</summary>
	'''<remarks>
	'''</remarks>
	Public Sub New()
		MyBase.New()
		'初期化
		InitClass
		'コレクション変更イベントの追加
		Dim handler As New System.ComponentModel.CollectionChangeEventHandler(AddressOf SchemaChanged)
		' Both collections feed SchemaChanged, so removing the table later re-runs InitVars and
		' the cached table field stops pointing at a table that is no longer in Tables.
		AddHandler Tables.CollectionChanged, handler
		AddHandler Relations.CollectionChanged, handler
	End Sub ' New

	'''<summary>
	'''シリアル化用コンストラクタ。
	'''</summary>
	'''<remarks>
	'''</remarks>
	Protected Sub New(	info As System.Runtime.Serialization.SerializationInfo, _
						context As System.Runtime.Serialization.StreamingContext)
		' The schema string stored under the "XmlSchema" key of the serialization info decides the
		' path: when present, the schema is rebuilt from it instead of from InitClass.
		Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
		If (Not (strSchema) Is Nothing) Then
			'スキーマの取り込み
			Dim ds As New System.Data.DataSet()
			' Reading into a plain DataSet first gives a schema table that can be handed to the
			' typed table's copy constructor.
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
			'定義テーブルの存在チェックと追加
			If (Not (ds.Tables("C_ZaiFukaInfoKamokuSettei")) Is Nothing) Then
				' The copy constructor takes only table-level settings, not columns; the columns
				' arrive through the Merge below.
				Me.Tables.Add(New C_ZaiFukaInfoKamokuSetteiDataTable(ds.Tables("C_ZaiFukaInfoKamokuSettei")))
			End If
			'データセット情報の設定
			DataSetName = ds.DataSetName
			' These settings come from the read schema so the rebuilt dataset matches the
			' serialized one rather than the en-US, case-insensitive defaults InitClass would set.
			Prefix = ds.Prefix
			Me.Namespace = ds.Namespace
			Locale = ds.Locale
			CaseSensitive = ds.CaseSensitive
			EnforceConstraints = ds.EnforceConstraints
			'データの取り込み（スキーマの追加）
			Merge(ds, false, System.Data.MissingSchemaAction.Add)
			' InitVars has to follow the Merge: it finds columns by name, and before the merge
			' they don't exist on the typed table, so the cached fields would be Nothing and every
			' row property would fail.
			InitVars
		Else
			'初期化
			InitClass
		End If
		' Runs on both branches, loading the serialized row data into the table that now exists.
		GetSerializationData(info, context)
		'コレクション変更イベントの追加
		Dim handler As New System.ComponentModel.CollectionChangeEventHandler(AddressOf SchemaChanged)
		AddHandler Tables.CollectionChanged, handler
		AddHandler Relations.CollectionChanged, handler
	End Sub ' New

	'''<summary>
	'''テーブルのプロパティ。
	'''</summary>
	<System.ComponentModel.Browsable(false),  _
	 System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
	Public ReadOnly Property C_ZaiFukaInfoKamokuSettei() As C_ZaiFukaInfoKamokuSetteiDataTable 
		Get
			' Returns whatever InitClass or the last InitVars cached; this is Nothing after the
			' table is removed or when a loaded schema had no table by this name.
			Return Me.tableC_ZaiFukaInfoKamokuSettei
		End Get
	End Property

	'''<summary>
	'''スキーマのコピー。
	'''</summary>
	'''<remarks>
	'''</remarks>
	Public Overrides Function Clone() As System.Data.DataSet
		' The cast holds because the base clone creates an instance of this same type; rows are
		' not copied, only the schema.
		Dim cln As CZaiFukaInfoKamokuSetteiData = CType(MyBase.Clone,CZaiFukaInfoKamokuSetteiData)
		' InitVars re-reads the clone's table by name so its typed property and cached columns
		' match the schema the clone actually holds.
		cln.InitVars
		Return cln
	End Function ' Clone

	'''<summary>
	'''シリアル化処理の判定。
	'''</summary>
	'''<remarks>
	'''</remarks>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		' Returning False keeps the designer from writing the Tables collection into generated
		' code, since InitClass already builds it.
		Return False
	End Function ' ShouldSerializeTables

	'''<summary>
	'''シリアル化処理の判定。
	'''</summary>
	'''<remarks>
	'''</remarks>
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		' Relations are likewise left out of designer serialization.
		Return False
	End Function ' ShouldSerializeRelations

	'''<summary>
	'''スキーマの取り込み後処理。
	'''</summary>
	'''<remarks>
	'''</remarks>
	Protected Overrides Sub ReadXmlSerializable(reader As System.Xml.XmlReader)
		' Reset clears tables, relations and settings first, so the load replaces the current
		' content instead of adding to it.
		Reset
		Dim ds As New System.Data.DataSet()
		' ReadXml loads schema and data together into a plain DataSet; the typed table is then
		' built from it as in the serialization constructor.
		ds.ReadXml(reader)
		'定義テーブルの存在チェックと追加
		If (Not (ds.Tables("C_ZaiFukaInfoKamokuSettei")) Is Nothing) Then
			' When the XML holds no table by this name, nothing is added and InitVars leaves the
			' cached table field Nothing.
			Me.Tables.Add(New C_ZaiFukaInfoKamokuSetteiDataTable(ds.Tables("C_ZaiFukaInfoKamokuSettei")))
		End If
		'データセット情報の設定
		DataSetName = ds.DataSetName
		Prefix = ds.Prefix
		Me.Namespace = ds.Namespace
		Locale = ds.Locale
		CaseSensitive = ds.CaseSensitive
		EnforceConstraints = ds.EnforceConstraints
		'スキーマの取り込み
		Merge(ds, false, System.Data.MissingSchemaAction.Add)
		' Re-caches table and columns after the merge, for the same reason as in the serialization
		' constructor.
		InitVars
	End Sub ' ReadXmlSerializable

	'''<summary>
	'''スキーマ出力。
	'''</summary>
	'''<remarks>
	'''</remarks>
	Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
		' The schema is written to memory and read back so the method can return it as an
		' XmlSchema object.
		Dim stream As New System.IO.MemoryStream()
		WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
		' Rewinding is required: after writing, the stream sits at its end and XmlSchema.Read
		' would find nothing.
		stream.Position = 0
		Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
	End Function ' GetSchemaSerializable

	'''<summary>
	'''フィールドの初期化処理。
	'''</summary>
	'''<remarks>
	'''</remarks>
	Friend Sub InitVars()
		'テーブル列のコピー
		Me.tableC_ZaiFukaInfoKamokuSettei = CType(Me.Tables("C_ZaiFukaInfoKamokuSettei"),C_ZaiFukaInfoKamokuSetteiDataTable)
		' Tables(name) gives Nothing when no table has that name, so the guard skips the column
		' refresh instead of calling through Nothing.
		If (Not (Me.tableC_ZaiFukaInfoKamokuSettei) Is Nothing) Then
			Me.tableC_ZaiFukaInfoKamokuSettei.InitVars
		End If
	End Sub ' InitVars

	'''<summary>
	'''データセットの設定初期化。
	'''</summary>
	'''<remarks>
	'''</remarks>
	Private Sub InitClass()
		' These defaults apply only when the schema is built in code; both load paths overwrite
		' them with the values read.
		DataSetName = TypeDataSetId
		Prefix = ""
		' The en-US locale and CaseSensitive False govern string comparison in this dataset's
		' tables, for example in Select filters and sorting, unless a table sets its own.
		Locale = New System.Globalization.CultureInfo("en-US")
		CaseSensitive = false
		EnforceConstraints = true
		'テーブルの生成
		Me.tableC_ZaiFukaInfoKamokuSettei = New C_ZaiFukaInfoKamokuSetteiDataTable()
		Tables.Add(Me.tableC_ZaiFukaInfoKamokuSettei)
	End Sub ' InitClass

	'''<summary>
	'''テーブルのシリアル化判定。
	'''</summary>
	'''<remarks>
	'''</remarks>
	Private Function ShouldSerializeC_ZaiFukaInfoKamokuSettei() As Boolean
		' By the designer's naming convention, returning False keeps this table property out of
		' designer-generated code.
		Return False
	End Function ' ShouldSerializeC_ZaiFukaInfoKamokuSettei

	''' <summary>
	''' Only removals trigger InitVars; additions are ignored, so a table added later under the same
	''' name is cached only by the next InitVars call, such as from Clone or a load.
	''' </summary>
	Private Sub SchemaChanged(	sender As object, _
								e As System.ComponentModel.CollectionChangeEventArgs)
		'定義削除の場合は、フィールドの初期化を行う
		If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
			InitVars
		End If
	End Sub ' SchemaChanged

	'''<summary>
	'''C_ZaiFukaInfoKamokuSetteiテーブルを表すstrongly typed DataTable。
	'''</summary>
	'''<remarks>
	'''</remarks>
	<System.Diagnostics.DebuggerStepThrough()>  _
	Public Class C_ZaiFukaInfoKamokuSetteiDataTable
		Inherits System.Data.DataTable
		Implements System.Collections.IEnumerable

		''' <summary>
		''' Cached column references, filled by InitClass or InitVars; the row class reads their
		''' ColumnName to index each row.
		''' </summary>
		Private columnChohyoKbn As System.Data.DataColumn
		Private columnChohyoID As System.Data.DataColumn
		Private columnKamokuNaibuID As System.Data.DataColumn
		Private columnKamokuCode As System.Data.DataColumn
		Private columnKamokuCodeChar As System.Data.DataColumn
		Private columnShiyoKbn As System.Data.DataColumn
		Private columnHyojiName As System.Data.DataColumn

		'''<summary>
		'''C_ZaiFukaInfoKamokuSetteiDataTableの新規インスタンスを生成する。
		'''</summary>
		'''<remarks>
		'''</remarks>
		Friend Sub New()
			' A new table gets its columns at once from InitClass, in the order the add overload
			' relies on.
			MyBase.New("C_ZaiFukaInfoKamokuSettei")
			'設定クラスの初期化
			InitClass
		End Sub ' New

		'''<summary>
		'''C_ZaiFukaInfoKamokuSetteiDataTableの新規インスタンスを生成する。
		'''</summary>
		'''<remarks>
		'''</remarks>
		Friend Sub New(table As System.Data.DataTable)
			' This constructor adds no columns and does not call InitVars; callers must add the
			' columns, here by Merge, and then run InitVars.
			MyBase.New(table.TableName)
			' table.DataSet must not be Nothing. Each setting is copied only when it differs from
			' the source dataset, so otherwise the table inherits it from the dataset it joins.
			If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
				CaseSensitive = table.CaseSensitive
			End If
			' Locales are compared by name: "ja-JP" against "en-US" differs, so the table keeps
			' its own locale.
			If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
				Locale = table.Locale
			End If
			If (table.Namespace <> table.DataSet.Namespace) Then
				Me.Namespace = table.Namespace
			End If
			Prefix = table.Prefix
			MinimumCapacity = table.MinimumCapacity
			DisplayExpression = table.DisplayExpression
		End Sub ' New

		'''<summary>
		'''データレコード件数。
		'''</summary>
		'''<remarks>
		'''</remarks>
		<System.ComponentModel.Browsable(false)>  _
		Public ReadOnly Property Count() As Integer 
			Get
				' Rows.Count includes rows marked Deleted until their changes are accepted.
				Return Rows.Count
			End Get
		End Property

		'''<summary>
		'''DataColumnオブジェクト。
		'''</summary>
		'''<remarks>
		'''</remarks>
		Friend ReadOnly Property ChohyoKbnColumn() As System.Data.DataColumn 
			Get
				' Each column property returns the cached field, which is Nothing until InitClass
				' or InitVars has run.
				Return Me.columnChohyoKbn
			End Get
		End Property

		'''<summary>
		'''DataColumnオブジェクト。
		'''</summary>
		'''<remarks>
		'''</remarks>
		Friend ReadOnly Property ChohyoIDColumn() As System.Data.DataColumn 
			Get
				Return Me.columnChohyoID
			End Get
		End Property

		'''<summary>
		'''DataColumnオブジェクト。
		'''</summary>
		'''<remarks>
		'''</remarks>
		Friend ReadOnly Property KamokuNaibuIDColumn() As System.Data.DataColumn 
			Get
				Return Me.columnKamokuNaibuID
			End Get
		End Property

		'''<summary>
		'''DataColumnオブジェクト。
		'''</summary>
		'''<remarks>
		'''</remarks>
		Friend ReadOnly Property KamokuCodeColumn() As System.Data.DataColumn 
			Get
				Return Me.columnKamokuCode
			End Get
		End Property

		'''<summary>
		'''DataColumnオブジェクト。
		'''</summary>
		'''<remarks>
		'''</remarks>
		Friend ReadOnly Property KamokuCodeCharColumn() As System.Data.DataColumn 
			Get
				Return Me.columnKamokuCodeChar
			End Get
		End Property

		'''<summary>
		'''DataColumnオブジェクト。
		'''</summary>
		'''<remarks>
		'''</remarks>
		Friend ReadOnly Property ShiyoKbnColumn() As System.Data.DataColumn 
			Get
				Return Me.columnShiyoKbn
			End Get
		End Property

		'''<summary>
		'''DataColumnオブジェクト。
		'''</summary>
		'''<remarks>
		'''</remarks>
		Friend ReadOnly Property HyojiNameColumn() As System.Data.DataColumn 
			Get
				Return Me.columnHyojiName
			End Get
		End Property

		'''<summary>
		'''データレコード配列。
		'''</summary>
		'''<remarks>
		'''</remarks>
		Public Default ReadOnly Property Item(index As Integer) As C_ZaiFukaInfoKamokuSetteiRow
			Get
				' The cast holds because NewRowFromBuilder makes every row of this table typed; an
				' index outside 0 to Count-1 throws from Rows.
				Return CType(Me.Rows(index),C_ZaiFukaInfoKamokuSetteiRow)
			End Get
		End Property

		'''<summary>
		'''データレコード変更イベント。
		'''</summary>
		Public Event C_ZaiFukaInfoKamokuSetteiRowChanged As C_ZaiFukaInfoKamokuSetteiRowChangeEventHandler

		'''<summary>
		'''データレコード変更イベント。
		'''</summary>
		Public Event C_ZaiFukaInfoKamokuSetteiRowChanging As C_ZaiFukaInfoKamokuSetteiRowChangeEventHandler

		'''<summary>
		'''データレコード変更イベント。
		'''</summary>
		Public Event C_ZaiFukaInfoKamokuSetteiRowDeleted As C_ZaiFukaInfoKamokuSetteiRowChangeEventHandler

		'''<summary>
		'''データレコード変更イベント。
		'''</summary>
		Public Event C_ZaiFukaInfoKamokuSetteiRowDeleting As C_ZaiFukaInfoKamokuSetteiRowChangeEventHandler

		'''<summary>
		'''データレコードの追加。
		'''</summary>
		'''<remarks>
		'''</remarks>
		Public Overloads Sub AddC_ZaiFukaInfoKamokuSetteiRow(row As C_ZaiFukaInfoKamokuSetteiRow)
			' Rows.Add raises the row changing and changed events, so the typed events below fire;
			' it throws if the row already belongs to a table.
			Me.Rows.Add(row)
		End Sub ' AddC_ZaiFukaInfoKamokuSetteiRow

		'''<summary>
		'''データレコードの追加。
		'''</summary>
		'''<remarks>
		'''</remarks>
		Public Overloads Function AddC_ZaiFukaInfoKamokuSetteiRow(	ChohyoKbn As String, _
																	ChohyoID As Integer, _
																	KamokuNaibuID As Integer, _
																	KamokuCode As Integer, _
																	KamokuCodeChar As String, _
																	ShiyoKbn As String, _
																	HyojiName As String) As C_ZaiFukaInfoKamokuSetteiRow
			' NewRow returns a detached typed row with this table's schema; it is not in Rows
			' until the Add below.
			Dim row As C_ZaiFukaInfoKamokuSetteiRow = CType(Me.NewRow,C_ZaiFukaInfoKamokuSetteiRow)
			' Values go in by position, matching the column order of InitClass: ("A", 1, 20, 300,
			' "300", "1", "Name") puts 20 in KamokuNaibuID and 300 in KamokuCode.
			row.ItemArray = New Object() {ChohyoKbn, _
							ChohyoID, _
							KamokuNaibuID, _
							KamokuCode, _
							KamokuCodeChar, _
							ShiyoKbn, _
							HyojiName}
			Me.Rows.Add(row)
			Return row
		End Function ' AddC_ZaiFukaInfoKamokuSetteiRow

		'''<summary>
		'''データレコードのIEnumerableの取得。
		'''</summary>
		'''<remarks>
		'''</remarks>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			' Enumerates the DataRow objects in Rows, each a C_ZaiFukaInfoKamokuSetteiRow, deleted
			' rows included.
			Return Me.Rows.GetEnumerator
		End Function ' GetEnumerator

		'''<summary>
		'''スキーマのコピー。
		'''</summary>
		'''<remarks>
		'''</remarks>
		Public Overrides Function Clone() As System.Data.DataTable
			' The base clone obtains its new table from CreateInstance below, which is why the
			' cast to the typed table holds.
			Dim cln As C_ZaiFukaInfoKamokuSetteiDataTable = CType(MyBase.Clone,C_ZaiFukaInfoKamokuSetteiDataTable)
			' InitVars re-reads the clone's columns by name so its cached fields refer to the
			' clone's columns and not to this table's.
			cln.InitVars
			Return cln
		End Function ' Clone

		'''<summary>
		'''スキーマの生成インスタンス。
		'''</summary>
		'''<remarks>
		'''</remarks>
		Protected Overrides Function CreateInstance() As System.Data.DataTable
			' Returning the typed table makes base operations that create a table of this kind,
			' such as Clone, yield a typed result.
			Return New C_ZaiFukaInfoKamokuSetteiDataTable()
		End Function ' CreateInstance

		'''<summary>
		'''フィールドの初期化処理。
		'''</summary>
		'''<remarks>
		'''</remarks>
		Friend Sub InitVars()
			'テーブル列のコピー
			Me.columnChohyoKbn = Me.Columns("ChohyoKbn")
			' Columns(name) yields Nothing for a missing column, so a schema lacking one leaves
			' that field Nothing and its row properties fail.
			Me.columnChohyoID = Me.Columns("ChohyoID")
			Me.columnKamokuNaibuID = Me.Columns("KamokuNaibuID")
			Me.columnKamokuCode = Me.Columns("KamokuCode")
			Me.columnKamokuCodeChar = Me.Columns("KamokuCodeChar")
			Me.columnShiyoKbn = Me.Columns("ShiyoKbn")
			Me.columnHyojiName = Me.Columns("HyojiName")
		End Sub ' InitVars

		'''<summary>
		'''C_ZaiFukaInfoKamokuSetteiDataTableの設定初期化。
		'''</summary>
		'''<remarks>
		'''</remarks>
		Private Sub InitClass()
			'テーブル列の生成
			Me.columnChohyoKbn = New System.Data.DataColumn( "ChohyoKbn",Gettype(System.String),Nothing,System.Data.MappingType.Element)
			' The order is fixed: ChohyoKbn, ChohyoID, KamokuNaibuID, KamokuCode, KamokuCodeChar,
			' ShiyoKbn, HyojiName; the ItemArray in the add overload depends on it. No column sets
			' AllowDBNull, so each keeps the default of allowing DBNull.
			Me.Columns.Add(Me.columnChohyoKbn)
			Me.columnChohyoID = New System.Data.DataColumn( "ChohyoID",Gettype(System.Int32),Nothing,System.Data.MappingType.Element)
			Me.Columns.Add(Me.columnChohyoID)
			Me.columnKamokuNaibuID = New System.Data.DataColumn( "KamokuNaibuID",Gettype(System.Int32),Nothing,System.Data.MappingType.Element)
			Me.Columns.Add(Me.columnKamokuNaibuID)
			Me.columnKamokuCode = New System.Data.DataColumn( "KamokuCode",Gettype(System.Int32),Nothing,System.Data.MappingType.Element)
			Me.Columns.Add(Me.columnKamokuCode)
			Me.columnKamokuCodeChar = New System.Data.DataColumn( "KamokuCodeChar",Gettype(System.String),Nothing,System.Data.MappingType.Element)
			Me.Columns.Add(Me.columnKamokuCodeChar)
			Me.columnShiyoKbn = New System.Data.DataColumn( "ShiyoKbn",Gettype(System.String),Nothing,System.Data.MappingType.Element)
			Me.Columns.Add(Me.columnShiyoKbn)
			Me.columnHyojiName = New System.Data.DataColumn( "HyojiName",Gettype(System.String),Nothing,System.Data.MappingType.Element)
			Me.Columns.Add(Me.columnHyojiName)
		End Sub ' InitClass

		'''<summary>
		'''データレコードの生成。
		'''</summary>
		'''<remarks>
		'''</remarks>
		Public Function NewC_ZaiFukaInfoKamokuSetteiRow() As C_ZaiFukaInfoKamokuSetteiRow 
			' The row is detached; the caller fills it and adds it with
			' AddC_ZaiFukaInfoKamokuSetteiRow.
			Return CType(Me.NewRow,C_ZaiFukaInfoKamokuSetteiRow)
		End Function ' NewC_ZaiFukaInfoKamokuSetteiRow

		'''<summary>
		'''データレコードの生成（ビルダー使用）。
		'''</summary>
		'''<remarks>
		'''</remarks>
		Protected Overrides Function NewRowFromBuilder(builder As System.Data.DataRowBuilder) As System.Data.DataRow
			' DataTable.NewRow calls this, which is what makes every row in this table typed.
			Return New C_ZaiFukaInfoKamokuSetteiRow(builder)
		End Function ' NewRowFromBuilder

		Protected Overrides Function GetRowType() As System.Type
			' Tells the base table the row type to use for the typed row arrays it builds, such as
			' the results of Select.
			Return GetType(C_ZaiFukaInfoKamokuSetteiRow)
		End Function ' GetRowType

		Protected Overrides Sub OnRowChanged(e As System.Data.DataRowChangeEventArgs)
			' The base handling runs first, then the typed event fires with the same row and
			' action. The check on the hidden backing delegate skips building the argument object
			' when no handler is attached.
			MyBase.OnRowChanged(e)
			If (Not (Me.C_ZaiFukaInfoKamokuSetteiRowChangedEvent) Is Nothing) Then
				RaiseEvent C_ZaiFukaInfoKamokuSetteiRowChanged(Me, _
						New C_ZaiFukaInfoKamokuSetteiRowChangeEvent(CType(e.Row,C_ZaiFukaInfoKamokuSetteiRow),e.Action))
			End If
		End Sub ' OnRowChanged

		Protected Overrides Sub OnRowChanging(e As System.Data.DataRowChangeEventArgs)
			' As in OnRowChanged; a handler that throws here stops the pending change.
			MyBase.OnRowChanging(e)
			If (Not (Me.C_ZaiFukaInfoKamokuSetteiRowChangingEvent) Is Nothing) Then
				RaiseEvent C_ZaiFukaInfoKamokuSetteiRowChanging(Me, _
						New C_ZaiFukaInfoKamokuSetteiRowChangeEvent(CType(e.Row,C_ZaiFukaInfoKamokuSetteiRow),e.Action))
			End If
		End Sub ' OnRowChanging

		Protected Overrides Sub OnRowDeleted(e As System.Data.DataRowChangeEventArgs)
			' Raised after a row is marked Deleted.
			MyBase.OnRowDeleted(e)
			If (Not (Me.C_ZaiFukaInfoKamokuSetteiRowDeletedEvent) Is Nothing) Then
				RaiseEvent C_ZaiFukaInfoKamokuSetteiRowDeleted(Me, _
						New C_ZaiFukaInfoKamokuSetteiRowChangeEvent(CType(e.Row,C_ZaiFukaInfoKamokuSetteiRow),e.Action))
			End If
		End Sub ' OnRowDeleted

		Protected Overrides Sub OnRowDeleting(e As System.Data.DataRowChangeEventArgs)
			' Raised before the deletion, with the same Nothing check.
			MyBase.OnRowDeleting(e)
			If (Not (Me.C_ZaiFukaInfoKamokuSetteiRowDeletingEvent) Is Nothing) Then
				RaiseEvent C_ZaiFukaInfoKamokuSetteiRowDeleting(Me, _
						New C_ZaiFukaInfoKamokuSetteiRowChangeEvent(CType(e.Row,C_ZaiFukaInfoKamokuSetteiRow),e.Action))
			End If
		End Sub ' OnRowDeleting

		'''<summary>
		'''データレコードの削除。
		'''</summary>
		'''<remarks>
		'''</remarks>
		Public Sub RemoveC_ZaiFukaInfoKamokuSetteiRow(row As C_ZaiFukaInfoKamokuSetteiRow)
			' Rows.Remove drops the row at once rather than marking it Deleted, so later change
			' tracking won't report it; row.Delete is the call that marks it.
			Me.Rows.Remove(row)
		End Sub ' RemoveC_ZaiFukaInfoKamokuSetteiRow
	End Class ' C_ZaiFukaInfoKamokuSetteiDataTable

	'''<summary>
	'''C_ZaiFukaInfoKamokuSetteiRow行を表すstrongly typed Row。
	'''</summary>
	'''<remarks>
	'''</remarks>
	<System.Diagnostics.DebuggerStepThrough()>  _
	Public Class C_ZaiFukaInfoKamokuSetteiRow
		Inherits System.Data.DataRow

		Private tableC_ZaiFukaInfoKamokuSettei As C_ZaiFukaInfoKamokuSetteiDataTable

		Friend Sub New(rb As System.Data.DataRowBuilder)
			MyBase.New(rb)
			' Caches the owning table so every property can reach its column names; the builder
			' ties the row to this table when the row is created.
			Me.tableC_ZaiFukaInfoKamokuSettei = CType(Me.Table,C_ZaiFukaInfoKamokuSetteiDataTable)
		End Sub ' New

		'''<summary>
		'''ChohyoKbn_Fノンヌル値プロパティアクセス。
		'''</summary>
		Public Property NChohyoKbn As Object
			Get
				' The N-prefixed properties pass raw values: DBNull comes back as DBNull, and a
				' set is checked only against the column's type.
				Return Me(Me.tableC_ZaiFukaInfoKamokuSettei.ChohyoKbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiFukaInfoKamokuSettei.ChohyoKbnColumn.ColumnName) = value
			End Set
		End Property

        Public Property ChohyoKbn() As String
            Get
                Try
                    ' The value goes through NStr; if that raises InvalidCastException, it is
                    ' rethrown as StrongTypingException with the original as the inner exception.
                    Return NStr(Me(Me.tableC_ZaiFukaInfoKamokuSettei.ChohyoKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The string is stored as given.
                Me(Me.tableC_ZaiFukaInfoKamokuSettei.ChohyoKbnColumn.ColumnName) = value
            End Set
        End Property

		'''<summary>
		'''ChohyoID_Fノンヌル値プロパティアクセス。
		'''</summary>
		Public Property NChohyoID As Object
			Get
				Return Me(Me.tableC_ZaiFukaInfoKamokuSettei.ChohyoIDColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiFukaInfoKamokuSettei.ChohyoIDColumn.ColumnName) = value
			End Set
		End Property

        Public Property ChohyoID() As Integer
            Get
                Try
                    ' Same wrapping as the string properties, with NInt for the Int32 column.
                    Return NInt(Me(Me.tableC_ZaiFukaInfoKamokuSettei.ChohyoIDColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' The Integer is stored boxed into the Int32 column.
                Me(Me.tableC_ZaiFukaInfoKamokuSettei.ChohyoIDColumn.ColumnName) = value
            End Set
        End Property

		'''<summary>
		'''KamokuNaibuID_Fノンヌル値プロパティアクセス。
		'''</summary>
		Public Property NKamokuNaibuID As Object
			Get
				Return Me(Me.tableC_ZaiFukaInfoKamokuSettei.KamokuNaibuIDColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiFukaInfoKamokuSettei.KamokuNaibuIDColumn.ColumnName) = value
			End Set
		End Property

        Public Property KamokuNaibuID() As Integer
            Get
                Try
                    Return NInt(Me(Me.tableC_ZaiFukaInfoKamokuSettei.KamokuNaibuIDColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiFukaInfoKamokuSettei.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

		'''<summary>
		'''KamokuCode_Fノンヌル値プロパティアクセス。
		'''</summary>
		Public Property NKamokuCode As Object
			Get
				Return Me(Me.tableC_ZaiFukaInfoKamokuSettei.KamokuCodeColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiFukaInfoKamokuSettei.KamokuCodeColumn.ColumnName) = value
			End Set
		End Property

        Public Property KamokuCode() As Integer
            Get
                Try
                    Return NInt(Me(Me.tableC_ZaiFukaInfoKamokuSettei.KamokuCodeColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiFukaInfoKamokuSettei.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property

		'''<summary>
		'''KamokuCodeChar_Fノンヌル値プロパティアクセス。
		'''</summary>
		Public Property NKamokuCodeChar As Object
			Get
				Return Me(Me.tableC_ZaiFukaInfoKamokuSettei.KamokuCodeCharColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiFukaInfoKamokuSettei.KamokuCodeCharColumn.ColumnName) = value
			End Set
		End Property

        Public Property KamokuCodeChar() As String
            Get
                Try
                    Return NStr(Me(Me.tableC_ZaiFukaInfoKamokuSettei.KamokuCodeCharColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiFukaInfoKamokuSettei.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property

		'''<summary>
		'''ShiyoKbn_Fノンヌル値プロパティアクセス。
		'''</summary>
		Public Property NShiyoKbn As Object
			Get
				Return Me(Me.tableC_ZaiFukaInfoKamokuSettei.ShiyoKbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiFukaInfoKamokuSettei.ShiyoKbnColumn.ColumnName) = value
			End Set
		End Property

        Public Property ShiyoKbn() As String
            Get
                Try
                    Return NStr(Me(Me.tableC_ZaiFukaInfoKamokuSettei.ShiyoKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiFukaInfoKamokuSettei.ShiyoKbnColumn.ColumnName) = value
            End Set
        End Property

		'''<summary>
		'''HyojiName_Fノンヌル値プロパティアクセス。
		'''</summary>
		Public Property NHyojiName As Object
			Get
				Return Me(Me.tableC_ZaiFukaInfoKamokuSettei.HyojiNameColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiFukaInfoKamokuSettei.HyojiNameColumn.ColumnName) = value
			End Set
		End Property

        Public Property HyojiName() As String
            Get
                Try
                    Return NStr(Me(Me.tableC_ZaiFukaInfoKamokuSettei.HyojiNameColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiFukaInfoKamokuSettei.HyojiNameColumn.ColumnName) = value
            End Set
        End Property

		'''<summary>
		'''ChohyoKbn_Fの値を判定するメソッド。
		'''</summary>
		Public Function IsChohyoKbnNull() As Boolean
			' Checks the current value for DBNull; call it before a typed getter to tell a null
			' from a value.
			Return IsNull((Me.tableC_ZaiFukaInfoKamokuSettei.ChohyoKbnColumn.ColumnName))
		End Function

		'''<summary>
		'''ChohyoKbn_FのNULL設定メソッド。
		'''</summary>
		Public Sub SetChohyoKbnNull()
			' Convert.DBNull is DBNull.Value; afterwards NChohyoKbn returns DBNull and
			' IsChohyoKbnNull returns True.
			Me(Me.tableC_ZaiFukaInfoKamokuSettei.ChohyoKbnColumn.ColumnName) = System.Convert.DBNull
		End Sub

		'''<summary>
		'''ChohyoID_Fの値を判定するメソッド。
		'''</summary>
		Public Function IsChohyoIDNull() As Boolean
			Return IsNull((Me.tableC_ZaiFukaInfoKamokuSettei.ChohyoIDColumn.ColumnName))
		End Function

		'''<summary>
		'''ChohyoID_FのNULL設定メソッド。
		'''</summary>
		Public Sub SetChohyoIDNull()
			Me(Me.tableC_ZaiFukaInfoKamokuSettei.ChohyoIDColumn.ColumnName) = System.Convert.DBNull
		End Sub

		'''<summary>
		'''KamokuNaibuID_Fの値を判定するメソッド。
		'''</summary>
		Public Function IsKamokuNaibuIDNull() As Boolean
			Return IsNull((Me.tableC_ZaiFukaInfoKamokuSettei.KamokuNaibuIDColumn.ColumnName))
		End Function

		'''<summary>
		'''KamokuNaibuID_FのNULL設定メソッド。
		'''</summary>
		Public Sub SetKamokuNaibuIDNull()
			Me(Me.tableC_ZaiFukaInfoKamokuSettei.KamokuNaibuIDColumn.ColumnName) = System.Convert.DBNull
		End Sub

		'''<summary>
		'''KamokuCode_Fの値を判定するメソッド。
		'''</summary>
		Public Function IsKamokuCodeNull() As Boolean
			Return IsNull((Me.tableC_ZaiFukaInfoKamokuSettei.KamokuCodeColumn.ColumnName))
		End Function

		'''<summary>
		'''KamokuCode_FのNULL設定メソッド。
		'''</summary>
		Public Sub SetKamokuCodeNull()
			Me(Me.tableC_ZaiFukaInfoKamokuSettei.KamokuCodeColumn.ColumnName) = System.Convert.DBNull
		End Sub

		'''<summary>
		'''KamokuCodeChar_Fの値を判定するメソッド。
		'''</summary>
		Public Function IsKamokuCodeCharNull() As Boolean
			Return IsNull((Me.tableC_ZaiFukaInfoKamokuSettei.KamokuCodeCharColumn.ColumnName))
		End Function

		'''<summary>
		'''KamokuCodeChar_FのNULL設定メソッド。
		'''</summary>
		Public Sub SetKamokuCodeCharNull()
			Me(Me.tableC_ZaiFukaInfoKamokuSettei.KamokuCodeCharColumn.ColumnName) = System.Convert.DBNull
		End Sub

		'''<summary>
		'''ShiyoKbn_Fの値を判定するメソッド。
		'''</summary>
		Public Function IsShiyoKbnNull() As Boolean
			Return IsNull((Me.tableC_ZaiFukaInfoKamokuSettei.ShiyoKbnColumn.ColumnName))
		End Function

		'''<summary>
		'''ShiyoKbn_FのNULL設定メソッド。
		'''</summary>
		Public Sub SetShiyoKbnNull()
			Me(Me.tableC_ZaiFukaInfoKamokuSettei.ShiyoKbnColumn.ColumnName) = System.Convert.DBNull
		End Sub

		'''<summary>
		'''HyojiName_Fの値を判定するメソッド。
		'''</summary>
		Public Function IsHyojiNameNull() As Boolean
			Return IsNull((Me.tableC_ZaiFukaInfoKamokuSettei.HyojiNameColumn.ColumnName))
		End Function

		'''<summary>
		'''HyojiName_FのNULL設定メソッド。
		'''</summary>
		Public Sub SetHyojiNameNull()
			Me(Me.tableC_ZaiFukaInfoKamokuSettei.HyojiNameColumn.ColumnName) = System.Convert.DBNull
		End Sub

	End Class

    '''<summary>
    '''データレコード変更イベント引数。
    '''</summary>
    '''<remarks>
    '''</remarks>
	<System.Diagnostics.DebuggerStepThrough()>  _
	Public Class C_ZaiFukaInfoKamokuSetteiRowChangeEvent
		Inherits System.EventArgs
		''' <summary>
		''' The row and action are fixed at construction and exposed read-only.
		''' </summary>
		Private eventRow As C_ZaiFukaInfoKamokuSetteiRow
		Private eventAction As System.Data.DataRowAction

		Public Sub New(	row As C_ZaiFukaInfoKamokuSetteiRow, _
						action As System.Data.DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub ' New

		'''<summary>
		'''データレコード。
		'''</summary>
		'''<remarks>
		'''</remarks>
		Public ReadOnly Property Row() As C_ZaiFukaInfoKamokuSetteiRow 
			Get
				Return Me.eventRow
			End Get
		End Property

		'''<summary>
		'''データレコードのアクション。
		'''</summary>
		'''<remarks>
		'''</remarks>
		Public ReadOnly Property Action() As System.Data.DataRowAction 
			Get
				' Carries the DataRowAction from the base event, such as Add, Change or Delete.
				Return Me.eventAction
			End Get
		End Property
	End Class

	'''<summary>
	'''C_ZaiFukaInfoKamokuSetteiRowChangeEventのイベントハンドラーに使用するデリゲート。
	'''</summary>
	'''<remarks>
	'''</remarks>
	Public Delegate Sub C_ZaiFukaInfoKamokuSetteiRowChangeEventHandler(	sender As Object, _
																		e As C_ZaiFukaInfoKamokuSetteiRowChangeEvent)
End Class ' CZaiFukaInfoKamokuSetteiData
