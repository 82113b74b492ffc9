' Defines a typed DataSet holding one table, C_ZaiInyoErr, with a single nullable Boolean column,
' ErrCode. The outer class builds that table in its default constructor. When deserializing it
' instead rebuilds the table from a schema string or from XML: it adds an empty typed table,
' copies the dataset properties, merges the parsed DataSet in, and then calls InitVars to bind its
' cached fields. The nested table class makes NewRow produce C_ZaiInyoErrRow instances and
' re-raises the base row events as typed events. Rows reach ErrCode by the column name cached on
' their table. InitVars rebinds the cached table and column after cloning, deserialization and
' table removal.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports Jalnorex.Ixvorio.Framework.Library

'''<summary>
'''自動生成するためのクラス
'''</summary>
<Serializable(), _
 System.ComponentModel.DesignerCategory("code"), _
 System.ComponentModel.ToolboxItem(True), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class CZaiInyoErrData
    Inherits DataSet

    ''' <summary>
    ''' Used as the DataSetName by InitClass, so a freshly built instance is named after this
    ''' constant.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiInyoErrData"

    'DataTable宣言
    Private tableC_ZaiInyoErr As CZaiInyoErrData.C_ZaiInyoErrDataTable

    '''<summary>
    '''コンストラクタ
    '''</summary>
    Public Sub New()
        MyBase.New()

        '初期化
        InitClass()

        'データ変更通知の設定
        Dim schemaChangedDelegate As New System.ComponentModel.CollectionChangeEventHandler(AddressOf SchemaChanged)
        ' One handler serves both collections; SchemaChanged acts only on removals, so adding
        ' tables does not rebind the cached field.
        AddHandler Tables.CollectionChanged, schemaChangedDelegate
        AddHandler Relations.CollectionChanged, schemaChangedDelegate
    End Sub

    '''<summary>
    '''コンストラクタ
    '''</summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        '一旦、スキーマを取得する
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (schema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ' The schema is parsed into a throwaway plain DataSet, which is used only as a source
            ' to copy from.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(schema)))

            'テーブル
            If (Not (ds.Tables("C_ZaiInyoErr")) Is Nothing) Then _
                Me.Tables.Add(New C_ZaiInyoErrDataTable(ds.Tables("C_ZaiInyoErr")))

            'DataSetName設定
            Me.DataSetName = ds.DataSetName

            'プロパティ設定
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints

            'スキーマ・カウント設定
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            'Vars設定
            Me.InitVars()
        Else
            '初期化
            InitClass()
        End If

        '逐次処理
        Me.GetSerializationData(info, context)

        'データ変更通知の設定
        Dim schemaChangedDelegate As New System.ComponentModel.CollectionChangeEventHandler(AddressOf SchemaChanged)
        AddHandler Me.Tables.CollectionChanged, schemaChangedDelegate
        AddHandler Me.Relations.CollectionChanged, schemaChangedDelegate
    End Sub

    '===========================================================================
    '''<summary>
    '''Propertyプロパティ
    '''</summary>
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property C_ZaiInyoErr() As C_ZaiInyoErrDataTable
        Get
            Return Me.tableC_ZaiInyoErr
        End Get
    End Property

    '===========================================================================
    '''<summary>
    '''スキーマ・クローン
    '''</summary>
    Public Overrides Function Clone() As DataSet
        ' The base Clone copies the schema into a new instance. Its cached table and column fields
        ' still have to be pointed at that instance's own objects, which InitVars does.
        Dim cln As CZaiInyoErrData = CType(MyBase.Clone, CZaiInyoErrData)
        cln.InitVars()
        Return cln
    End Function

    '===========================================================================
    'シリアライズ関連

    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the designer from persisting the Tables collection; the table is
        ' rebuilt in code instead.
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same as ShouldSerializeTables, for the Relations collection.
        Return False
    End Function

    '''<summary>
    '''スキーマを読み込む
    '''</summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        ' Reset clears existing tables first, so the table added below does not clash by name with
        ' the one built by the constructor.
        Me.Reset()
        Dim ds As DataSet = New DataSet
        ' ReadXml reads both schema and data from the reader, unlike the constructor path, which
        ' reads only a schema.
        ds.ReadXml(reader)

        'テーブル
        If (Not (ds.Tables("C_ZaiInyoErr")) Is Nothing) Then _
            Me.Tables.Add(New C_ZaiInyoErrDataTable(ds.Tables("C_ZaiInyoErr")))

        'DataSetName設定
        Me.DataSetName = ds.DataSetName

        'プロパティ設定
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints

        'スキーマ・カウント設定
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

        'Vars設定
        Me.InitVars()
    End Sub

    '''<summary>
    '''スキーマを取得
    '''</summary>
    Protected Overrides Function GetSchemaSerializable() As XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
        ' A Nothing encoding makes XmlTextWriter use its default encoding.
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' The stream is rewound after writing; otherwise XmlSchema.Read would start at the end and
        ' find nothing to read.
        stream.Position = 0
        Return XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    '===========================================================================
    '''<summary>
    '''Varsの初期化
    '''</summary>
    Friend Sub InitVars()
        'C_ZaiInyoErr
        Me.tableC_ZaiInyoErr = CType(Me.Tables("C_ZaiInyoErr"), C_ZaiInyoErrDataTable)

        If (Not (Me.tableC_ZaiInyoErr) Is Nothing) Then
            Me.tableC_ZaiInyoErr.InitVars()
        End If
    End Sub

    '''<summary>
    '''初期化
    '''</summary>
    Private Sub InitClass()
        '基本設定
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' The fixed en-US locale and case-insensitive comparison are defaults. The deserialization
        ' paths overwrite them with the values from the incoming schema.
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True

        'Tableオブジェクト宣言
        Me.tableC_ZaiInyoErr = New C_ZaiInyoErrDataTable
        Me.Tables.Add(Me.tableC_ZaiInyoErr)
    End Sub

    '===========================================================================
    Private Function ShouldSerializeC_ZaiInyoErr() As Boolean
        ' Keeps the designer from persisting the C_ZaiInyoErr property, consistent with
        ' ShouldSerializeTables.
        Return False
    End Function

    '===========================================================================
    '''<summary>
    '''データ変更通知の設定
    '''</summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' After a removal the cached field may point to a table that is no longer in the set.
        ' Re-running InitVars resets it, to Nothing if C_ZaiInyoErr itself was removed.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            InitVars()
        End If
    End Sub

    '''<summary>
    '''C_ZaiInyoErrのDataTable
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiInyoErrDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Bound by InitClass for a new table, or by InitVars for a table whose columns came from a
        ''' merge. It stays Nothing until InitVars runs after the copy constructor.
        ''' </summary>
        Private columnErrCode As DataColumn

        '===========================================================================
        '''<summary>
        '''コンストラクタ
        '''</summary>
        Friend Sub New()
            MyBase.New("C_ZaiInyoErr")

            '初期化
            InitClass()
        End Sub

        '''<summary>
        '''コンストラクタ
        '''</summary>
        Friend Sub New(ByVal table As DataTable)
            ' Copies only table-level settings, never columns. The table passed in must belong to
            ' a DataSet, because its settings are compared with that DataSet's. The callers shown
            ' pass tables taken from a parsed DataSet.
            MyBase.New(table.TableName)

            '置換
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            ' Locale, case sensitivity and namespace are set only when the table overrides the
            ' dataset's value. Otherwise this table keeps inheriting them from the DataSet it
            ' joins.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        '===========================================================================
        <System.ComponentModel.Browsable(False)> _
         Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        '===========================================================================
        Friend ReadOnly Property ErrCodeColumn() As DataColumn
            Get
                Return Me.columnErrCode
            End Get
        End Property

        '===========================================================================
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiInyoErrRow
            Get
                ' The cast succeeds because NewRowFromBuilder makes every row a C_ZaiInyoErrRow.
                ' An index outside 0 to Count - 1 throws from the Rows collection.
                Return CType(Me.Rows(index), C_ZaiInyoErrRow)
            End Get
        End Property

        '===========================================================================
        '''<summary>
        '''データ変更通知のイベント宣言
        '''</summary>
        '''<param name="sender">イベント発生起源オブジェクト</param>
        '''<param name="e">データ変更通知イベント</param>
        Public Event C_ZaiInyoErrRowChanged As C_ZaiInyoErrRowChangeEventHandler

        '''<summary>
        '''データ変更通知のイベント宣言
        '''</summary>
        '''<param name="sender">イベント発生起源オブジェクト</param>
        '''<param name="e">データ変更通知イベント</param>
        Public Event C_ZaiInyoErrRowChanging As C_ZaiInyoErrRowChangeEventHandler

        '''<summary>
        '''データ変更通知のイベント宣言
        '''</summary>
        '''<param name="sender">イベント発生起源オブジェクト</param>
        '''<param name="e">データ変更通知イベント</param>
        Public Event C_ZaiInyoErrRowDeleted As C_ZaiInyoErrRowChangeEventHandler

        '''<summary>
        '''データ変更通知のイベント宣言
        '''</summary>
        '''<param name="sender">イベント発生起源オブジェクト</param>
        '''<param name="e">データ変更通知イベント</param>
        Public Event C_ZaiInyoErrRowDeleting As C_ZaiInyoErrRowChangeEventHandler

        '===========================================================================
        '''<summary>
        '''Rowを追加する
        '''</summary>
        Public Overloads Sub AddC_ZaiInyoErrRow(ByVal row As C_ZaiInyoErrRow)
            Me.Rows.Add(row)
        End Sub

        '''<summary>
        '''Rowを追加する
        '''</summary>
        Public Overloads Function AddC_ZaiInyoErrRow(ByVal ErrCode As Boolean) As C_ZaiInyoErrRow
            Dim rowC_ZaiInyoErrRow As C_ZaiInyoErrRow = CType(Me.NewRow, C_ZaiInyoErrRow)
            ' The one-element array fills the only column. For example, AddC_ZaiInyoErrRow(True)
            ' adds a row whose ErrCode is True.
            rowC_ZaiInyoErrRow.ItemArray = New Object() {ErrCode}
            Me.Rows.Add(rowC_ZaiInyoErrRow)
            Return rowC_ZaiInyoErrRow
        End Function

        '===========================================================================
        '''<summary>
        '''GetEnumerator
        '''</summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the rows as plain objects; callers cast each item to C_ZaiInyoErrRow.
            Return Me.Rows.GetEnumerator
        End Function

        '===========================================================================
        Public Overrides Function Clone() As DataTable
            Dim cln As C_ZaiInyoErrDataTable = CType(MyBase.Clone, C_ZaiInyoErrDataTable)
            ' The cloned table needs its own ErrCode column bound, not the column of the source
            ' table.
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            ' The base Clone calls this, so clones are typed tables rather than plain DataTables.
            Return New C_ZaiInyoErrDataTable
        End Function

        Friend Sub InitVars()
            ' Looks the column up by name. This yields Nothing if the merged schema had no ErrCode
            ' column, which then makes the row accessors fail.
            Me.columnErrCode = Me.Columns("ErrCode")
        End Sub

        Private Sub InitClass()
            ' MappingType.Element makes ErrCode an XML element when the table is written as XML.
            Me.columnErrCode = New DataColumn("ErrCode", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnErrCode)
        End Sub

        Public Function NewC_ZaiInyoErrRow() As C_ZaiInyoErrRow
            Return CType(Me.NewRow, C_ZaiInyoErrRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' This override is what makes NewRow, and therefore NewC_ZaiInyoErrRow, return typed
            ' rows.
            Return New C_ZaiInyoErrRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(C_ZaiInyoErrRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' Each override runs the base handler first, then raises the typed event only if a
            ' handler is attached. The hidden event field is Nothing when no handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiInyoErrRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiInyoErrRowChanged(Me, New C_ZaiInyoErrRowChangeEvent(CType(e.Row, C_ZaiInyoErrRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiInyoErrRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiInyoErrRowChanging(Me, New C_ZaiInyoErrRowChangeEvent(CType(e.Row, C_ZaiInyoErrRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiInyoErrRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiInyoErrRowDeleted(Me, New C_ZaiInyoErrRowChangeEvent(CType(e.Row, C_ZaiInyoErrRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiInyoErrRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiInyoErrRowDeleting(Me, New C_ZaiInyoErrRowChangeEvent(CType(e.Row, C_ZaiInyoErrRow), e.Action))
            End If
        End Sub

        '===========================================================================
        '''<summary>
        '''Rowを削除する
        '''</summary>
        Public Sub RemoveC_ZaiInyoErrRow(ByVal row As C_ZaiInyoErrRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''C_ZaiInyoErrのDataRow
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiInyoErrRow
        Inherits DataRow

        Private tableC_ZaiInyoErr As C_ZaiInyoErrDataTable

        ''' <summary>
        ''' Caches the owning typed table so the accessors can fetch the ErrCode column name without
        ''' casting again.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiInyoErr = CType(Me.Table, C_ZaiInyoErrDataTable)
        End Sub

        Public Property NErrCode() As Object
            Get
                ' Returns the raw stored value, which may be DBNull, without conversion.
                Return Me(Me.tableC_ZaiInyoErr.ErrCodeColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiInyoErr.ErrCodeColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ErrCode() As Boolean
            Get
                Try
                    ' If the conversion throws an InvalidCastException, it is rethrown as a
                    ' StrongTypingException whose message says the value is DBNull.
                    Return CType(NullReplace.NBool(Me(Me.tableC_ZaiInyoErr.ErrCodeColumn.ColumnName)), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableC_ZaiInyoErr.ErrCodeColumn.ColumnName) = Value
            End Set
        End Property

        Public Function IsErrCodeNull() As Boolean
            ' Check this before reading ErrCode to avoid the StrongTypingException path.
            Return Me.IsNull(Me.tableC_ZaiInyoErr.ErrCodeColumn.ColumnName)
        End Function

        Public Sub SetErrCodeNull()
            ' Stores DBNull, which makes IsErrCodeNull return True afterwards.
            Me(Me.tableC_ZaiInyoErr.ErrCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''C_ZaiInyoErrRowChangeEvent
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiInyoErrRowChangeEvent
        Inherits EventArgs

        Private eventRow As C_ZaiInyoErrRow
        Private eventAction As System.Data.DataRowAction

        ''' <summary>
        ''' Captures the row and the DataRowAction from the base event, such as Add, Change or
        ''' Delete, for typed handlers.
        ''' </summary>
        Public Sub New(ByVal row As C_ZaiInyoErrRow, ByVal action As System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As C_ZaiInyoErrRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '===========================================================================
    Public Delegate Sub C_ZaiInyoErrRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiInyoErrRowChangeEvent)

End Class
