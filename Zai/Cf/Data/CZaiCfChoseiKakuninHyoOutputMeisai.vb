' Defines a typed DataSet that holds one table of detail rows for a report output, with nine
' columns: seven strings, an Int32 display order and a Decimal amount. The outer class builds the
' table in InitClass and caches it in a field. InitVars re-points that field after cloning,
' deserializing, reading XML and removing a table or relation. The nested table class creates its
' columns once in InitClass, and its own InitVars rebinds the column fields by name. Rows come
' from NewRowFromBuilder, so each row is the typed row class, which reads and writes cells by
' column name through the table it was built in. The table re-raises the base DataTable row events
' as typed events that carry the row and its action.
Imports	System.Data
Imports	System.Data.SqlClient
Imports System.Runtime.Serialization
Imports System.Xml

'''=========================================================================================
'''<summary>
'''残調整確認表　出力明細　データクラス
'''</summary>
'''<remarks></remarks>
'''=========================================================================================
<Serializable(), _
 System.ComponentModel.ToolboxItem(True), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class CZaiCfChoseiKakuninHyoOutputMeisai
    Inherits DataSet

#Region " 宣言 "

    ''' <summary>
    ''' Cached reference to the single typed table, read by the public property. InitVars fills it
    ''' by looking the table up by name. It becomes Nothing when the DataSet has no table of that
    ''' name, for example after deserializing a schema that lacks it.
    ''' </summary>
    Private tableC_ZaiCfChoseiKakuninHyoOutputMeisai As C_ZaiCfChoseiKakuninHyoOutputMeisaiDataTable

#End Region

#Region " リージョン「構築子」　（前処理、後処理の記述は「Partial Class」にて作成 "

    '''=========================================================================================
    '''<summary>
    '''コンストラクタ
    '''</summary>
    '''=========================================================================================
    Public Sub New()
        ' The default structure is built before the schema handlers are attached. Even if the
        ' order were reversed, the Add raised by InitClass would be ignored, because SchemaChanged
        ' reacts only to Remove.
        MyBase.New()

        '   初期化
        Me.InitClass()

        '   Schema変更イベントハンドラの作成
        AddHandler Me.Tables.CollectionChanged, New System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
        ' Relations are watched as well, so removing a relation also re-runs InitVars through the
        ' same handler.
        AddHandler Me.Relations.CollectionChanged, New System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
    End Sub

    '''=========================================================================================
    '''<summary>
    '''コンストラクタ
    '''</summary>
    '''<remarks>データセット派生クラスのインスタンス生成を容易にするためのシリアル化コンストラクタ</remarks>
    '''=========================================================================================
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' Rebuilds the DataSet from binary serialization. When the info carries an "XmlSchema"
        ' entry, the structure comes from that schema; otherwise the default structure is built.
        ' The row data is loaded afterwards in either case.
        MyBase.New()

        '   シリアル化時にデータセットを保存する際は
        Dim strSchema = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)
        ' With a schema, the table is recreated from it rather than from InitClass, so the columns
        ' match what was serialized.
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ' ReadXmlSchema loads only the structure (tables and columns) into a temporary
            ' DataSet; no rows are read here.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The table is matched by its exact name. If the schema has no table of that name, no
            ' typed table is added and InitVars later leaves the cached field Nothing.
            If (Not (ds.Tables("C_ZaiCfChoseiKakuninHyoOutputMeisai")) Is Nothing) Then
                ' The copy constructor carries over only table-level settings (name, case
                ' sensitivity, locale, namespace, prefix, capacity, display expression) and
                ' creates no columns. The columns arrive through the Merge below.
                Me.Tables.Add(New C_ZaiCfChoseiKakuninHyoOutputMeisaiDataTable(ds.Tables("C_ZaiCfChoseiKakuninHyoOutputMeisai")))
            End If
            ' The DataSet-level settings are copied from the temporary set before merging, so that
            ' the merge runs under the serialized case sensitivity and locale.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' Copied as it was serialized. With True, constraints defined in the schema are
            ' checked while the merged data is in place.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add creates every column the typed table lacks, which
            ' is all nine for the table added just above, and adds any other tables the schema
            ' had. It must run before InitVars, or the column lookups would find nothing.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Binds the table field and its column fields only now, after the merge has created
            ' the columns.
            Me.InitVars()
        Else
            ' No schema was serialized, so the fixed nine-column table from InitClass is used
            ' instead.
            Me.InitClass()
        End If
        ' Fills the rows from the serialization info into the structure built above; it has to
        ' follow the structure setup in both branches.
        Me.GetSerializationData(info, context)

        '   Schema変更イベントハンドラの作成
        AddHandler Me.Tables.CollectionChanged, New System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
        ' As in the default constructor, handlers are attached last, so the structural changes
        ' made during deserialization do not re-enter SchemaChanged.
        AddHandler Me.Relations.CollectionChanged, New System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
    End Sub

#End Region

#Region " リージョン「プロパティ」 "

    '''=========================================================================================
    '''<summary>
    ''' C_ZaiCfChoseiKakuninHyoOutputMeisaiデータテーブル選択プロパティ
    '''</summary>
    '''=========================================================================================
    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property C_ZaiCfChoseiKakuninHyoOutputMeisai() As C_ZaiCfChoseiKakuninHyoOutputMeisaiDataTable
        Get
            ' Returns the cached field, not a fresh lookup, so it reflects the last InitVars call
            ' and can be Nothing when the table is absent.
            Return Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai
        End Get
    End Property

#End Region

#Region " Override "

    '''=========================================================================================
    '''<summary>
    '''  クローン作成
    ''' 　　　[データセットの構造/制約のみコピーする]
    '''</summary>
    '''=========================================================================================
    Public Overrides Function Clone() As DataSet
        ' The base Clone produces an instance of this same runtime type carrying structure only,
        ' which is why the cast holds. InitVars then points the typed field and its column fields
        ' at the table the clone actually holds.
        Dim cln As CZaiCfChoseiKakuninHyoOutputMeisai = CType(MyBase.Clone, CZaiCfChoseiKakuninHyoOutputMeisai)
        ' Without this call the clone's property could return a table that is not in the clone's
        ' own Tables collection.
        cln.InitVars()
        Return cln
    End Function

    '''=========================================================================================
    '''<summary>
    ''' Schemaシリアライズ（ DSテーブル単位） [しない]
    ''' 　が必要な場合は、TrueをReturnするように変更してください。
    '''</summary>
    '''=========================================================================================
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False tells the base DataSet not to serialize the Tables collection as a
        ' separate member.
        Return False
    End Function

    '''=========================================================================================
    '''<summary>
    ''' Schemaシリアライズ（ DSリレーション単位） [しない]
    ''' 　が必要な場合は、TrueをReturnするように変更してください。
    '''</summary>
    '''=========================================================================================
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Likewise keeps the Relations collection from being serialized as a separate member.
        Return False
    End Function

    '''=========================================================================================
    '''<summary>
    '''XMLシリアライズ
    '''</summary>
    '''<param name="reader">XMlReader</param>
    '''=========================================================================================
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        '   初期化
        Me.Reset()

        '   XMLデータ読込
        Dim ds As DataSet = New DataSet
        ' ReadXml reads both the schema and the data from the reader into the temporary set. Reset
        ' above has already cleared this instance, so every table here comes from the reader.
        ds.ReadXml(reader)
        ' If the XML carries no table of this name, the typed table is not recreated, and only the
        ' tables the Merge brings in are present.
        If (Not (ds.Tables("C_ZaiCfChoseiKakuninHyoOutputMeisai")) Is Nothing) Then
            ' As in the serialization constructor, the wrapper has no columns of its own; the
            ' Merge below supplies them together with the rows.
            Me.Tables.Add(New C_ZaiCfChoseiKakuninHyoOutputMeisaiDataTable(ds.Tables("C_ZaiCfChoseiKakuninHyoOutputMeisai")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        ' This merge copies both columns and rows from the temporary set into this instance, and
        ' it must come before InitVars.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        ' Rebinds the cached table and column fields to the objects the merge created.
        Me.InitVars()
    End Sub

    '''=========================================================================================
    '''<summary>
    '''XML Schema作成（DataSet 標準）
    ''' 　└DB定義からスキーマ定義を自動作成してるので記述不要
    '''</summary>
    '''<returns></returns>
    '''=========================================================================================
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        ' The schema is produced by writing this DataSet's own structure as XSD into memory and
        ' parsing it back into an XmlSchema object.
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' The write leaves the position at the end of the stream; without rewinding, the reader
        ' below would see no content.
        stream.Position = 0

        ' The null validation handler means that schema parse errors are raised as exceptions
        ' rather than reported through a callback.
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

#End Region

#Region " ユーザー メソッド "

    '''=========================================================================================
    '''<summary>
    '''データテーブルマッピング
    '''</summary>
    '''=========================================================================================
    Friend Sub InitVars()
        ' The lookup by name returns Nothing when the table is missing, and CType then yields
        ' Nothing. A table of that name that is not the typed class would make this cast throw.
        Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai = CType(Me.Tables("C_ZaiCfChoseiKakuninHyoOutputMeisai"), C_ZaiCfChoseiKakuninHyoOutputMeisaiDataTable)
        ' Column binding is skipped when the table is absent, so InitVars can be called safely in
        ' any structural state.
        If (Not (Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai) Is Nothing) Then
            Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.InitVars()
        End If
    End Sub

    '''=========================================================================================
    '''<summary>
    '''初期化（NEW時処理）
    '''</summary>
    '''=========================================================================================
    Private Sub InitClass()
        ' The DataSet name is fixed here; the two deserialization paths overwrite it with the
        ' serialized name instead.
        Me.DataSetName = "CZaiCfChoseiKakuninHyoOutputMeisai"
        Me.Prefix = ""
        ' The locale is fixed to en-US, so string comparison, sorting and expression parsing do
        ' not follow the culture of the machine.
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True
        ' The table's own constructor runs its InitClass, so the nine columns already exist when
        ' the table is added.
        Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai = New C_ZaiCfChoseiKakuninHyoOutputMeisaiDataTable()
        Me.Tables.Add(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai)
    End Sub

    '''=========================================================================================
    '''<summary>
    ''' Schemaシリアライズ（C_ZaiCfChoseiKakuninHyoOutputMeisai） [しない]
    '''</summary>
    '''=========================================================================================
    Private Function ShouldSerializeC_ZaiCfChoseiKakuninHyoOutputMeisai() As Boolean
        ' This follows the ShouldSerialize naming pattern that component serialization looks up by
        ' reflection for the property of the same name. Returning False keeps the table property
        ' out of designer-generated code.
        Return False
    End Function

    '''=========================================================================================
    '''<summary>
    '''Schema変更イベント
    '''</summary>
    '''=========================================================================================
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter: after a table or relation is removed, the cached field may point
        ' at a table that is no longer in the collection. Add and Refresh actions are ignored.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

#End Region

#Region " データテーブル・データカラム・データロウ "

    '''=========================================================================================
    ''' <summary>
    ''' データテーブル定義 (C_ZaiCfChoseiKakuninHyoOutputMeisai)
    ''' </summary>
    ''' <remarks></remarks>
    '''=========================================================================================
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiCfChoseiKakuninHyoOutputMeisaiDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

#Region " 宣言 "

        '   データカラム定義
        Private columnChoseiInputKbn As DataColumn           ' DbColumn(ChoseiInputKbn) 'ColName(調整入力区分)
        ''' <summary>
        ''' Each column field is set in InitClass when the table is built and reset by name in
        ''' InitVars after cloning or merging; the row properties read column names through these
        ''' fields.
        ''' </summary>
        Private columnChoseiInputKbnName As DataColumn       ' DbColumn(ChoseiInputKbnName) 'ColName(調整入力区分名称)
        ''' <summary>
        ''' The only Int32 column; the row getter casts its cell to Integer.
        ''' </summary>
        Private columnDisplayOrder As DataColumn             ' DbColumn(DisplayOrder) 'ColName(表示順)
        Private columnChoseiKamokuCode As DataColumn         ' DbColumn(ChoseiKamokuCode) 'ColName(調整科目コード)
        Private columnChoseiKamokuName As DataColumn         ' DbColumn(ChoseiKamokuName) 'ColName(調整科目名称)
        Private columnChoseiKamokuKbn As DataColumn          ' DbColumn(ChoseiKamokuKbn) 'ColName(調整科目区分)
        Private columnBiko As DataColumn                     ' DbColumn(Biko) 'ColName(備考)
        ''' <summary>
        ''' The only Decimal column; the row getter casts its cell to Decimal.
        ''' </summary>
        Private columnKingaku As DataColumn                  ' DbColumn(Kingaku) 'ColName(金額)
        Private columnCfKamokuShukeiSaki As DataColumn       ' DbColumn(CfKamokuShukeiSaki) 'ColName(CF科目集計先)

#End Region

#Region " イベント宣言 "

        ''' <summary>
        ''' These typed events fire from the OnRow overrides below, after the base DataTable events
        ''' for the same change.
        ''' </summary>
        Public Event C_ZaiCfChoseiKakuninHyoOutputMeisaiRowChanged As C_ZaiCfChoseiKakuninHyoOutputMeisaiRowChangeEventHandler
        Public Event C_ZaiCfChoseiKakuninHyoOutputMeisaiRowChanging As C_ZaiCfChoseiKakuninHyoOutputMeisaiRowChangeEventHandler
        Public Event C_ZaiCfChoseiKakuninHyoOutputMeisaiRowDeleted As C_ZaiCfChoseiKakuninHyoOutputMeisaiRowChangeEventHandler
        Public Event C_ZaiCfChoseiKakuninHyoOutputMeisaiRowDeleting As C_ZaiCfChoseiKakuninHyoOutputMeisaiRowChangeEventHandler

#End Region

#Region " New "

        '''=========================================================================================
        ''' <summary>
        ''' New デフォルト
        ''' </summary>
        ''' <remarks></remarks>
        '''=========================================================================================
        Friend Sub New()
            ' This table name is the key that the DataSet's InitVars, deserialization and ReadXml
            ' lookups search for, so it must stay in step with them.
            MyBase.New("C_ZaiCfChoseiKakuninHyoOutputMeisai")
            '   初期化
            Me.InitClass()
        End Sub

        '''=========================================================================================
        ''' <summary>
        ''' New データテーブルをコピー
        ''' </summary>
        ''' <param name="table">コピー元データテーブル</param>
        ''' <remarks></remarks>
        '''=========================================================================================
        Friend Sub New(ByVal table As DataTable)
            ' Takes the source table's name; no columns are created here, so the caller must add
            ' the columns, as the Merge calls in the DataSet do.
            MyBase.New(table.TableName)

            ' A setting is copied only when the source table overrides its DataSet's value.
            ' Otherwise the new table inherits the value from whichever DataSet it joins. Example:
            ' a source DataSet with CaseSensitive False and a table with False leaves the setting
            ' unset here.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If

            ' Locales are compared by their culture names as strings, so two CultureInfo objects
            ' for the same culture count as equal.
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If

            ' The namespace is copied on the same rule, only when it differs from the source
            ' DataSet's namespace.
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If

            ' Prefix, capacity and display expression are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

#End Region

#Region " Functionプロパティ "

        '''=========================================================================================
        ''' <summary>
        ''' レコード数の取得
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges removes them, so
                ' this count can exceed the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property

#End Region

#Region " カラムプロパティ "

        '''=========================================================================================
        ''' <summary>
        ''' データカラム Getプロパティ (ChoseiInputKbn)'ColName(調整入力区分)
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Friend ReadOnly Property ChoseiInputKbnColumn() As DataColumn
            Get
                ' These Friend accessors are what the row class uses to get column names, so they
                ' return Nothing until InitClass or InitVars has run.
                Return Me.columnChoseiInputKbn
            End Get
        End Property

        '''=========================================================================================
        ''' <summary>
        ''' データカラム Getプロパティ (ChoseiInputKbnName)'ColName(調整入力区分名称)
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Friend ReadOnly Property ChoseiInputKbnNameColumn() As DataColumn
            Get
                Return Me.columnChoseiInputKbnName
            End Get
        End Property

        '''=========================================================================================
        ''' <summary>
        ''' データカラム Getプロパティ (DisplayOrder)'ColName(表示順)
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Friend ReadOnly Property DisplayOrderColumn() As DataColumn
            Get
                Return Me.columnDisplayOrder
            End Get
        End Property

        '''=========================================================================================
        ''' <summary>
        ''' データカラム Getプロパティ (ChoseiKamokuCode)'ColName(調整科目コード)
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Friend ReadOnly Property ChoseiKamokuCodeColumn() As DataColumn
            Get
                Return Me.columnChoseiKamokuCode
            End Get
        End Property

        '''=========================================================================================
        ''' <summary>
        ''' データカラム Getプロパティ (ChoseiKamokuName)'ColName(調整科目名称)
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Friend ReadOnly Property ChoseiKamokuNameColumn() As DataColumn
            Get
                Return Me.columnChoseiKamokuName
            End Get
        End Property

        '''=========================================================================================
        ''' <summary>
        ''' データカラム Getプロパティ (ChoseiKamokuKbn)'ColName(調整科目区分)
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Friend ReadOnly Property ChoseiKamokuKbnColumn() As DataColumn
            Get
                Return Me.columnChoseiKamokuKbn
            End Get
        End Property

        '''=========================================================================================
        ''' <summary>
        ''' データカラム Getプロパティ (Biko)'ColName(備考)
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Friend ReadOnly Property BikoColumn() As DataColumn
            Get
                Return Me.columnBiko
            End Get
        End Property

        '''=========================================================================================
        ''' <summary>
        ''' データカラム Getプロパティ (Kingaku)'ColName(金額)
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Friend ReadOnly Property KingakuColumn() As DataColumn
            Get
                Return Me.columnKingaku
            End Get
        End Property

        '''=========================================================================================
        ''' <summary>
        ''' データカラム Getプロパティ (CfKamokuShukeiSaki)'ColName(CF科目集計先)
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Friend ReadOnly Property CfKamokuShukeiSakiColumn() As DataColumn
            Get
                Return Me.columnCfKamokuShukeiSaki
            End Get
        End Property

#End Region

#Region " DataRowインデックス "

        '''=========================================================================================
        ''' <summary>
        ''' データロウ インデックス定義
        ''' </summary>
        ''' <param name="index">インデックス</param>
        '''=========================================================================================
        Default Public ReadOnly Property Item(ByVal index As Integer) As C_ZaiCfChoseiKakuninHyoOutputMeisaiRow
            Get
                ' The cast succeeds because every row in this table is created through
                ' NewRowFromBuilder; an index outside 0 to Count - 1 throws from the Rows
                ' collection.
                Return CType(Me.Rows(index), C_ZaiCfChoseiKakuninHyoOutputMeisaiRow)
            End Get
        End Property

#End Region

#Region " 行変更時メソッド "

        '''=========================================================================================
        ''' <summary>
        ''' データロウ追加イベント
        ''' </summary>
        ''' <param name="e">イベント発生元行</param>
        ''' <remarks></remarks>
        '''=========================================================================================
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base method runs first, so plain RowChanged subscribers are notified before the
            ' typed ones.
            MyBase.OnRowChanged(e)
            ' The hidden backing delegate of the typed event is Nothing when nothing is
            ' subscribed, so the event arguments are built only when there is a listener.
            If (Not (Me.C_ZaiCfChoseiKakuninHyoOutputMeisaiRowChangedEvent) Is Nothing) Then
                ' Wraps the row and the DataRowAction of the base event in the typed argument
                ' class, so handlers get the typed row without casting.
                RaiseEvent C_ZaiCfChoseiKakuninHyoOutputMeisaiRowChanged(Me, New C_ZaiCfChoseiKakuninHyoOutputMeisaiRowChangeEvent(CType(e.Row, C_ZaiCfChoseiKakuninHyoOutputMeisaiRow), e.Action))
            End If
        End Sub

        '''=========================================================================================
        ''' <summary>
        ''' データロウ変更時イベント
        ''' </summary>
        ''' <param name="e">イベント発生元行</param>
        ''' <remarks></remarks>
        '''=========================================================================================
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' RowChanging fires before the change is committed, and an exception thrown by a
            ' handler here propagates out of the edit that triggered it.
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiCfChoseiKakuninHyoOutputMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCfChoseiKakuninHyoOutputMeisaiRowChanging(Me, New C_ZaiCfChoseiKakuninHyoOutputMeisaiRowChangeEvent(CType(e.Row, C_ZaiCfChoseiKakuninHyoOutputMeisaiRow), e.Action))
            End If
        End Sub

        '''=========================================================================================
        ''' <summary>
        ''' データロウ削除時イベント
        ''' </summary>
        ''' <param name="e">イベント発生元行</param>
        ''' <remarks></remarks>
        '''=========================================================================================
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Fires after a row has been marked Deleted. At that point its current values can no
            ' longer be read through the typed getters.
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiCfChoseiKakuninHyoOutputMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiCfChoseiKakuninHyoOutputMeisaiRowDeleted(Me, New C_ZaiCfChoseiKakuninHyoOutputMeisaiRowChangeEvent(CType(e.Row, C_ZaiCfChoseiKakuninHyoOutputMeisaiRow), e.Action))
            End If
        End Sub

        '''=========================================================================================
        ''' <summary>
        ''' データロウ削除イベント
        ''' </summary>
        ''' <param name="e">イベント発生元行</param>
        ''' <remarks></remarks>
        '''=========================================================================================
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Fires before deletion while the row is still readable; the typed handlers follow the
            ' base handlers.
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiCfChoseiKakuninHyoOutputMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCfChoseiKakuninHyoOutputMeisaiRowDeleting(Me, New C_ZaiCfChoseiKakuninHyoOutputMeisaiRowChangeEvent(CType(e.Row, C_ZaiCfChoseiKakuninHyoOutputMeisaiRow), e.Action))
            End If
        End Sub

#End Region

#Region " Remove / Add / New "

        '''=========================================================================================
        ''' <summary>
        ''' データロウ削除
        ''' </summary>
        ''' <remarks></remarks>
        '''=========================================================================================
        Public Sub RemoveC_ZaiCfChoseiKakuninHyoOutputMeisaiRow(ByVal row As C_ZaiCfChoseiKakuninHyoOutputMeisaiRow)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted, so no deletion is left pending for AcceptChanges or an update.
            Me.Rows.Remove(row)
        End Sub

        '''=========================================================================================
        ''' <summary>
        ''' データロウ追加
        ''' </summary>
        ''' <param name="row">データロウ</param>
        ''' <remarks></remarks>
        '''=========================================================================================
        Public Sub AddC_ZaiCfChoseiKakuninHyoOutputMeisaiRow(ByVal row As C_ZaiCfChoseiKakuninHyoOutputMeisaiRow)
            ' The row must come from this table's NewRow and must not already be added; otherwise
            ' Rows.Add throws.
            Me.Rows.Add(row)
        End Sub

        '''=========================================================================================
        ''' <summary>
        ''' データロウ追加
        ''' </summary>
        ''' <param name="ChoseiInputKbn">調整入力区分</param>
        ''' <param name="ChoseiInputKbnName">調整入力区分名称</param>
        ''' <param name="DisplayOrder">表示順</param>
        ''' <param name="ChoseiKamokuCode">調整科目コード</param>
        ''' <param name="ChoseiKamokuName">調整科目名称</param>
        ''' <param name="ChoseiKamokuKbn">調整科目区分</param>
        ''' <param name="Biko">備考</param>
        ''' <param name="Kingaku">金額</param>
        ''' <param name="CfKamokuShukeiSaki">CF科目集計先</param>
        ''' <remarks></remarks>
        '''=========================================================================================
        Public Function AddC_ZaiCfChoseiKakuninHyoOutputMeisaiRow( _
            ByVal ChoseiInputKbn As String, _
            ByVal ChoseiInputKbnName As String, _
            ByVal DisplayOrder As Integer, _
            ByVal ChoseiKamokuCode As String, _
            ByVal ChoseiKamokuName As String, _
            ByVal ChoseiKamokuKbn As String, _
            ByVal Biko As String, _
            ByVal Kingaku As Decimal, _
            ByVal CfKamokuShukeiSaki As String _
        ) As C_ZaiCfChoseiKakuninHyoOutputMeisaiRow
            '   データロウ宣言
            Dim rowC_ZaiCfChoseiKakuninHyoOutputMeisaiRow As C_ZaiCfChoseiKakuninHyoOutputMeisaiRow = CType(Me.NewRow, C_ZaiCfChoseiKakuninHyoOutputMeisaiRow)
            '   データ設定
            With rowC_ZaiCfChoseiKakuninHyoOutputMeisaiRow
                ' The array order must match the column order set in InitClass. Example:
                ' DisplayOrder is third, so it lands in column index 2, the Int32 column, and
                ' Kingaku is eighth, at index 7, the Decimal column.
                .ItemArray = New Object() {ChoseiInputKbn, ChoseiInputKbnName, DisplayOrder, ChoseiKamokuCode, ChoseiKamokuName, ChoseiKamokuKbn, Biko, Kingaku, CfKamokuShukeiSaki}
            End With
            '   データロウ追加
            Me.Rows.Add(rowC_ZaiCfChoseiKakuninHyoOutputMeisaiRow)
            ' The returned row is already attached, so later property sets change the row in the
            ' table directly.
            Return rowC_ZaiCfChoseiKakuninHyoOutputMeisaiRow
        End Function

#End Region

#Region " Override "

        '''=========================================================================================
        ''' <summary>
        ''' GetEnumerator 生成
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the underlying rows as Object. A For Each loop with a typed row variable
            ' works because every row is of the typed class; rows marked Deleted are included.
            Return Me.Rows.GetEnumerator
        End Function

        '''=========================================================================================
        ''' <summary>
        ''' クローン作成
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Public Overrides Function Clone() As DataTable
            ' InitVars rebinds the column fields to the clone's own columns by name; without it
            ' they would still refer to the source table's columns.
            Dim cln As C_ZaiCfChoseiKakuninHyoOutputMeisaiDataTable = CType(MyBase.Clone, C_ZaiCfChoseiKakuninHyoOutputMeisaiDataTable)
            cln.InitVars()
            Return cln
        End Function

        '''=========================================================================================
        ''' <summary>
        ''' データテーブルを生成する
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Protected Overrides Function CreateInstance() As DataTable
            ' Base DataTable methods that need a new table of the same kind call this, so they get
            ' the typed class with its columns built by InitClass.
            Return New C_ZaiCfChoseiKakuninHyoOutputMeisaiDataTable()
        End Function

#End Region

#Region " ユーザー メソッド "

        '''=========================================================================================
        ''' <summary>
        ''' カラムマッピング
        ''' </summary>
        ''' <remarks></remarks>
        '''=========================================================================================
        Friend Sub InitVars()
            ' Each lookup returns Nothing for a missing column, and row accessors that use such a
            ' column then fail when they read the column name.
            Me.columnChoseiInputKbn = Me.Columns("ChoseiInputKbn")
            Me.columnChoseiInputKbnName = Me.Columns("ChoseiInputKbnName")
            Me.columnDisplayOrder = Me.Columns("DisplayOrder")
            Me.columnChoseiKamokuCode = Me.Columns("ChoseiKamokuCode")
            Me.columnChoseiKamokuName = Me.Columns("ChoseiKamokuName")
            Me.columnChoseiKamokuKbn = Me.Columns("ChoseiKamokuKbn")
            Me.columnBiko = Me.Columns("Biko")
            Me.columnKingaku = Me.Columns("Kingaku")
            Me.columnCfKamokuShukeiSaki = Me.Columns("CfKamokuShukeiSaki")
        End Sub

        '''=========================================================================================
        ''' <summary>
        ''' 初期化（NEW時処理）
        ''' </summary>
        ''' <remarks></remarks>
        '''=========================================================================================
        Private Sub InitClass()
            '   データカラム作成
            Me.columnChoseiInputKbn = New DataColumn("ChoseiInputKbn", GetType(System.String), Nothing, System.Data.MappingType.Element) ' ColumnName(調整入力区分)
            ' The column ordinals follow the order of these Add calls, and both the ItemArray in
            ' the Add method and XML/merge column matching by name rely on them.
            Me.Columns.Add(Me.columnChoseiInputKbn)
            Me.columnChoseiInputKbnName = New DataColumn("ChoseiInputKbnName", GetType(System.String), Nothing, System.Data.MappingType.Element) ' ColumnName(調整入力区分名称)
            Me.Columns.Add(Me.columnChoseiInputKbnName)
            ' DisplayOrder is typed Int32, so assigned values must convert to Integer.
            Me.columnDisplayOrder = New DataColumn("DisplayOrder", GetType(System.Int32), Nothing, System.Data.MappingType.Element) ' ColumnName(表示順)
            Me.Columns.Add(Me.columnDisplayOrder)
            Me.columnChoseiKamokuCode = New DataColumn("ChoseiKamokuCode", GetType(System.String), Nothing, System.Data.MappingType.Element) ' ColumnName(調整科目コード)
            Me.Columns.Add(Me.columnChoseiKamokuCode)
            Me.columnChoseiKamokuName = New DataColumn("ChoseiKamokuName", GetType(System.String), Nothing, System.Data.MappingType.Element) ' ColumnName(調整科目名称)
            Me.Columns.Add(Me.columnChoseiKamokuName)
            Me.columnChoseiKamokuKbn = New DataColumn("ChoseiKamokuKbn", GetType(System.String), Nothing, System.Data.MappingType.Element) ' ColumnName(調整科目区分)
            Me.Columns.Add(Me.columnChoseiKamokuKbn)
            Me.columnBiko = New DataColumn("Biko", GetType(System.String), Nothing, System.Data.MappingType.Element) ' ColumnName(備考)
            Me.Columns.Add(Me.columnBiko)
            ' Kingaku is typed Decimal to keep amounts exact.
            Me.columnKingaku = New DataColumn("Kingaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element) ' ColumnName(金額)
            Me.Columns.Add(Me.columnKingaku)
            Me.columnCfKamokuShukeiSaki = New DataColumn("CfKamokuShukeiSaki", GetType(System.String), Nothing, System.Data.MappingType.Element) ' ColumnName(CF科目集計先)
            Me.Columns.Add(Me.columnCfKamokuShukeiSaki)
        End Sub

        '''=========================================================================================
        ''' <summary>
        ''' インスタンスの生成
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Public Function NewC_ZaiCfChoseiKakuninHyoOutputMeisaiRow() As C_ZaiCfChoseiKakuninHyoOutputMeisaiRow
            ' NewRow returns a detached row with every cell DBNull; it joins the table only
            ' through one of the Add methods.
            Return CType(Me.NewRow, C_ZaiCfChoseiKakuninHyoOutputMeisaiRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' DataTable calls this for each row it creates, including rows made by NewRow, merges
            ' and loads, which makes every row the typed class.
            Return New C_ZaiCfChoseiKakuninHyoOutputMeisaiRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' The base uses this type when it creates arrays of rows, so row arrays it builds have
            ' the typed row as their element type.
            Return GetType(C_ZaiCfChoseiKakuninHyoOutputMeisaiRow)
        End Function

#End Region

    End Class

    '''=========================================================================================
    ''' <summary>
    '''  データテーブル定義 (C_ZaiCfChoseiKakuninHyoOutputMeisai)
    '''     [データカラム]
    '''       ・ChoseiInputKbn(調整入力区分)
    '''       ・ChoseiInputKbnName(調整入力区分名称)
    '''       ・DisplayOrder(表示順)
    '''       ・ChoseiKamokuCode(調整科目コード)
    '''       ・ChoseiKamokuName(調整科目名称)
    '''       ・ChoseiKamokuKbn(調整科目区分)
    '''       ・Biko(備考)
    '''       ・Kingaku(金額)
    '''       ・CfKamokuShukeiSaki(CF科目集計先)
    ''' </summary>
    ''' <remarks></remarks>
    '''=========================================================================================
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiCfChoseiKakuninHyoOutputMeisaiRow
        Inherits DataRow

#Region " 宣言 "

        ''' <summary>
        ''' The owning table, captured once at construction and used by every accessor to get column
        ''' names.
        ''' </summary>
        Private tableC_ZaiCfChoseiKakuninHyoOutputMeisai As C_ZaiCfChoseiKakuninHyoOutputMeisaiDataTable

#End Region

#Region " New "

        '''=========================================================================================
        ''' <summary>
        ''' New
        ''' </summary>
        ''' <param name="rb">DataRowBuilder</param>
        ''' <remarks></remarks>
        '''=========================================================================================
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The builder ties the row to its table, so Me.Table is already set when it is cast
            ' below.
            MyBase.New(rb)
            '   データテーブル設定
            Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai = CType(Me.Table, C_ZaiCfChoseiKakuninHyoOutputMeisaiDataTable)
        End Sub

#End Region

#Region " カラムプロパティ "

        '''=========================================================================================
        ''' <summary>
        ''' データカラム '調整入力区分' プロパティ
        ''' </summary>
        ''' <value>調整入力区分</value>
        ''' <returns>調整入力区分</returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Public Property ChoseiInputKbn() As String
            Get
                '   カラムの設定値が 「DBNull」の場合、例外をスロー
                Try
                    ' A DBNull cell cannot be cast to String; the resulting InvalidCastException
                    ' is rethrown as StrongTypingException with the original as its inner
                    ' exception. Call IsChoseiInputKbnNull first to avoid it.
                    Return CType(Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.ChoseiInputKbnColumn.ColumnName), System.String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writes through the row indexer by column name, which raises the table's
                ' RowChanging and RowChanged events and those of its typed wrappers.
                Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.ChoseiInputKbnColumn.ColumnName) = value
            End Set
        End Property

        '''=========================================================================================
        ''' <summary>
        ''' データカラム '調整入力区分名称' プロパティ
        ''' </summary>
        ''' <value>調整入力区分名称</value>
        ''' <returns>調整入力区分名称</returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Public Property ChoseiInputKbnName() As String
            Get
                '   カラムの設定値が 「DBNull」の場合、例外をスロー
                Try
                    ' Same DBNull rule as the other getters: test IsChoseiInputKbnNameNull before
                    ' reading.
                    Return CType(Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.ChoseiInputKbnNameColumn.ColumnName), System.String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Column lookup by name goes through the table field captured in the constructor.
                Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.ChoseiInputKbnNameColumn.ColumnName) = value
            End Set
        End Property

        '''=========================================================================================
        ''' <summary>
        ''' データカラム '表示順' プロパティ
        ''' </summary>
        ''' <value>表示順</value>
        ''' <returns>表示順</returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Public Property DisplayOrder() As Integer
            Get
                '   カラムの設定値が 「DBNull」の場合、例外をスロー
                Try
                    ' The boxed Int32 unboxes directly; a DBNull cell throws, so a row created by
                    ' NewRow without a DisplayOrder throws here.
                    Return CType(Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.DisplayOrderColumn.ColumnName), System.Int32)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' The Integer is boxed and stored in the Int32 column.
                Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.DisplayOrderColumn.ColumnName) = value
            End Set
        End Property

        '''=========================================================================================
        ''' <summary>
        ''' データカラム '調整科目コード' プロパティ
        ''' </summary>
        ''' <value>調整科目コード</value>
        ''' <returns>調整科目コード</returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Public Property ChoseiKamokuCode() As String
            Get
                '   カラムの設定値が 「DBNull」の場合、例外をスロー
                Try
                    ' Fails the same way on DBNull; IsChoseiKamokuCodeNull tests the cell first.
                    Return CType(Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.ChoseiKamokuCodeColumn.ColumnName), System.String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Assigns the code string to the cell by column name.
                Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.ChoseiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        '''=========================================================================================
        ''' <summary>
        ''' データカラム '調整科目名称' プロパティ
        ''' </summary>
        ''' <value>調整科目名称</value>
        ''' <returns>調整科目名称</returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Public Property ChoseiKamokuName() As String
            Get
                '   カラムの設定値が 「DBNull」の場合、例外をスロー
                Try
                    ' Rethrows a DBNull cast failure as StrongTypingException.
                    Return CType(Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.ChoseiKamokuNameColumn.ColumnName), System.String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writes the name string to its cell.
                Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.ChoseiKamokuNameColumn.ColumnName) = value
            End Set
        End Property

        '''=========================================================================================
        ''' <summary>
        ''' データカラム '調整科目区分' プロパティ
        ''' </summary>
        ''' <value>調整科目区分</value>
        ''' <returns>調整科目区分</returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Public Property ChoseiKamokuKbn() As String
            Get
                '   カラムの設定値が 「DBNull」の場合、例外をスロー
                Try
                    ' A DBNull cell makes this cast throw; check with IsChoseiKamokuKbnNull.
                    Return CType(Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.ChoseiKamokuKbnColumn.ColumnName), System.String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the value in the string column.
                Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.ChoseiKamokuKbnColumn.ColumnName) = value
            End Set
        End Property

        '''=========================================================================================
        ''' <summary>
        ''' データカラム '備考' プロパティ
        ''' </summary>
        ''' <value>備考</value>
        ''' <returns>備考</returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Public Property Biko() As String
            Get
                '   カラムの設定値が 「DBNull」の場合、例外をスロー
                Try
                    ' Biko also throws on DBNull; test IsBikoNull when the cell can be empty.
                    Return CType(Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.BikoColumn.ColumnName), System.String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writes the Biko text to its cell by column name.
                Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.BikoColumn.ColumnName) = value
            End Set
        End Property

        '''=========================================================================================
        ''' <summary>
        ''' データカラム '金額' プロパティ
        ''' </summary>
        ''' <value>金額</value>
        ''' <returns>金額</returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Public Property Kingaku() As Decimal
            Get
                '   カラムの設定値が 「DBNull」の場合、例外をスロー
                Try
                    ' Unboxes the Decimal; a DBNull amount throws, so callers that sum amounts
                    ' must test IsKingakuNull first.
                    Return CType(Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.KingakuColumn.ColumnName), System.Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The Decimal is stored unchanged, with no rounding at this layer.
                Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.KingakuColumn.ColumnName) = value
            End Set
        End Property

        '''=========================================================================================
        ''' <summary>
        ''' データカラム 'CF科目集計先' プロパティ
        ''' </summary>
        ''' <value>CF科目集計先</value>
        ''' <returns>CF科目集計先</returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Public Property CfKamokuShukeiSaki() As String
            Get
                '   カラムの設定値が 「DBNull」の場合、例外をスロー
                Try
                    ' Same DBNull rule applies; test IsCfKamokuShukeiSakiNull first.
                    Return CType(Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.CfKamokuShukeiSakiColumn.ColumnName), System.String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writes the string to its cell.
                Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.CfKamokuShukeiSakiColumn.ColumnName) = value
            End Set
        End Property

#End Region

#Region " Nullチェック "

        '''=========================================================================================
        ''' <summary>
        ''' データカラム NULLチェック (ChoseiInputKbn)
        ''' </summary>
        ''' <returns>True/False [ true:NULL ]</returns>
        ''' <remarks>[ 調整入力区分 ]</remarks>
        '''=========================================================================================
        Public Function IsChoseiInputKbnNull() As Boolean
            ' True only for DBNull; an empty string counts as a value.
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.ChoseiInputKbnColumn.ColumnName)
        End Function

        '''=========================================================================================
        ''' <summary>
        ''' データカラム NULL値設定(DBNull.Value代入) (ChoseiInputKbn)
        ''' </summary>
        ''' <remarks>[ 調整入力区分 ]へのNULL代入</remarks>
        '''=========================================================================================
        Public Sub SetChoseiInputKbnNull()
            ' Convert.DBNull is DBNull.Value; after this call the matching getter throws until a
            ' value is set again.
            Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.ChoseiInputKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''=========================================================================================
        ''' <summary>
        ''' データカラム NULLチェック (ChoseiInputKbnName)
        ''' </summary>
        ''' <returns>True/False [ true:NULL ]</returns>
        ''' <remarks>[ 調整入力区分名称 ]</remarks>
        '''=========================================================================================
        Public Function IsChoseiInputKbnNameNull() As Boolean
            ' Tests the name cell for DBNull by column name.
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.ChoseiInputKbnNameColumn.ColumnName)
        End Function

        '''=========================================================================================
        ''' <summary>
        ''' データカラム NULL値設定(DBNull.Value代入) (ChoseiInputKbnName)
        ''' </summary>
        ''' <remarks>[ 調整入力区分名称 ]へのNULL代入</remarks>
        '''=========================================================================================
        Public Sub SetChoseiInputKbnNameNull()
            ' Clears the cell to DBNull, which also raises the row change events.
            Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.ChoseiInputKbnNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''=========================================================================================
        ''' <summary>
        ''' データカラム NULLチェック (DisplayOrder)
        ''' </summary>
        ''' <returns>True/False [ true:NULL ]</returns>
        ''' <remarks>[ 表示順 ]</remarks>
        '''=========================================================================================
        Public Function IsDisplayOrderNull() As Boolean
            ' DisplayOrder is a value type, so DBNull is the only way this cell can hold no value.
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.DisplayOrderColumn.ColumnName)
        End Function

        '''=========================================================================================
        ''' <summary>
        ''' データカラム NULL値設定(DBNull.Value代入) (DisplayOrder)
        ''' </summary>
        ''' <remarks>[ 表示順 ]へのNULL代入</remarks>
        '''=========================================================================================
        Public Sub SetDisplayOrderNull()
            ' Afterwards the DisplayOrder getter throws until a new Integer is assigned.
            Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.DisplayOrderColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''=========================================================================================
        ''' <summary>
        ''' データカラム NULLチェック (ChoseiKamokuCode)
        ''' </summary>
        ''' <returns>True/False [ true:NULL ]</returns>
        ''' <remarks>[ 調整科目コード ]</remarks>
        '''=========================================================================================
        Public Function IsChoseiKamokuCodeNull() As Boolean
            ' Tests the code cell for DBNull.
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.ChoseiKamokuCodeColumn.ColumnName)
        End Function

        '''=========================================================================================
        ''' <summary>
        ''' データカラム NULL値設定(DBNull.Value代入) (ChoseiKamokuCode)
        ''' </summary>
        ''' <remarks>[ 調整科目コード ]へのNULL代入</remarks>
        '''=========================================================================================
        Public Sub SetChoseiKamokuCodeNull()
            ' Stores DBNull in the code cell.
            Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.ChoseiKamokuCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''=========================================================================================
        ''' <summary>
        ''' データカラム NULLチェック (ChoseiKamokuName)
        ''' </summary>
        ''' <returns>True/False [ true:NULL ]</returns>
        ''' <remarks>[ 調整科目名称 ]</remarks>
        '''=========================================================================================
        Public Function IsChoseiKamokuNameNull() As Boolean
            ' Tests the name cell for DBNull.
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.ChoseiKamokuNameColumn.ColumnName)
        End Function

        '''=========================================================================================
        ''' <summary>
        ''' データカラム NULL値設定(DBNull.Value代入) (ChoseiKamokuName)
        ''' </summary>
        ''' <remarks>[ 調整科目名称 ]へのNULL代入</remarks>
        '''=========================================================================================
        Public Sub SetChoseiKamokuNameNull()
            ' Stores DBNull in the name cell.
            Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.ChoseiKamokuNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''=========================================================================================
        ''' <summary>
        ''' データカラム NULLチェック (ChoseiKamokuKbn)
        ''' </summary>
        ''' <returns>True/False [ true:NULL ]</returns>
        ''' <remarks>[ 調整科目区分 ]</remarks>
        '''=========================================================================================
        Public Function IsChoseiKamokuKbnNull() As Boolean
            ' Tests the cell for DBNull.
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.ChoseiKamokuKbnColumn.ColumnName)
        End Function

        '''=========================================================================================
        ''' <summary>
        ''' データカラム NULL値設定(DBNull.Value代入) (ChoseiKamokuKbn)
        ''' </summary>
        ''' <remarks>[ 調整科目区分 ]へのNULL代入</remarks>
        '''=========================================================================================
        Public Sub SetChoseiKamokuKbnNull()
            ' Stores DBNull in the cell.
            Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.ChoseiKamokuKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''=========================================================================================
        ''' <summary>
        ''' データカラム NULLチェック (Biko)
        ''' </summary>
        ''' <returns>True/False [ true:NULL ]</returns>
        ''' <remarks>[ 備考 ]</remarks>
        '''=========================================================================================
        Public Function IsBikoNull() As Boolean
            ' True when Biko holds DBNull.
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.BikoColumn.ColumnName)
        End Function

        '''=========================================================================================
        ''' <summary>
        ''' データカラム NULL値設定(DBNull.Value代入) (Biko)
        ''' </summary>
        ''' <remarks>[ 備考 ]へのNULL代入</remarks>
        '''=========================================================================================
        Public Sub SetBikoNull()
            ' Stores DBNull in the Biko cell.
            Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.BikoColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''=========================================================================================
        ''' <summary>
        ''' データカラム NULLチェック (Kingaku)
        ''' </summary>
        ''' <returns>True/False [ true:NULL ]</returns>
        ''' <remarks>[ 金額 ]</remarks>
        '''=========================================================================================
        Public Function IsKingakuNull() As Boolean
            ' The Decimal amount cell can hold DBNull, and this is the way to detect it before
            ' reading.
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.KingakuColumn.ColumnName)
        End Function

        '''=========================================================================================
        ''' <summary>
        ''' データカラム NULL値設定(DBNull.Value代入) (Kingaku)
        ''' </summary>
        ''' <remarks>[ 金額 ]へのNULL代入</remarks>
        '''=========================================================================================
        Public Sub SetKingakuNull()
            ' After this call the Kingaku getter throws until an amount is assigned.
            Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.KingakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''=========================================================================================
        ''' <summary>
        ''' データカラム NULLチェック (CfKamokuShukeiSaki)
        ''' </summary>
        ''' <returns>True/False [ true:NULL ]</returns>
        ''' <remarks>[ CF科目集計先 ]</remarks>
        '''=========================================================================================
        Public Function IsCfKamokuShukeiSakiNull() As Boolean
            ' Tests the cell for DBNull.
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.CfKamokuShukeiSakiColumn.ColumnName)
        End Function

        '''=========================================================================================
        ''' <summary>
        ''' データカラム NULL値設定(DBNull.Value代入) (CfKamokuShukeiSaki)
        ''' </summary>
        ''' <remarks>[ CF科目集計先 ]へのNULL代入</remarks>
        '''=========================================================================================
        Public Sub SetCfKamokuShukeiSakiNull()
            ' Stores DBNull in the cell; the last of the nine null setters, one per column.
            Me(Me.tableC_ZaiCfChoseiKakuninHyoOutputMeisai.CfKamokuShukeiSakiColumn.ColumnName) = System.Convert.DBNull
        End Sub

#End Region

    End Class

    '''=========================================================================================
    ''' <summary>
    ''' データロウ 変更時イベントクラス定義 (C_ZaiCfChoseiKakuninHyoOutputMeisai)
    ''' </summary>
    ''' <remarks></remarks>
    '''=========================================================================================
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiCfChoseiKakuninHyoOutputMeisaiRowChangeEvent
        Inherits EventArgs

#Region " 定数 "

        ''' <summary>
        ''' The row and action are fixed at construction and exposed read-only, so handlers cannot
        ''' replace them.
        ''' </summary>
        Private eventRow As C_ZaiCfChoseiKakuninHyoOutputMeisaiRow
        ''' <summary>
        ''' The DataRowAction passed on from the base event, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As DataRowAction

#End Region

#Region " New "

        '''=========================================================================================
        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <param name="row">変更されたデータロウ</param>
        ''' <param name="action">変更状態</param>
        ''' <remarks></remarks>
        '''=========================================================================================
        Public Sub New(ByVal row As C_ZaiCfChoseiKakuninHyoOutputMeisaiRow, ByVal action As DataRowAction)
            ' Built by the table's OnRow overrides from the base event's row and action.
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

#End Region

#Region " プロパティ "

        '''=========================================================================================
        ''' <summary>
        ''' データロウ プロパティ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Public ReadOnly Property Row() As C_ZaiCfChoseiKakuninHyoOutputMeisaiRow
            Get
                ' The same row object the table holds, not a copy, so changes made through it
                ' affect the table.
                Return Me.eventRow
            End Get
        End Property

        '''=========================================================================================
        ''' <summary>
        ''' データロウ変更状態 プロパティ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        '''=========================================================================================
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Lets a handler tell an add apart from a change or a delete when it handles all
                ' of them with one method.
                Return Me.eventAction
            End Get
        End Property

#End Region

    End Class

    '''=========================================================================================
    ''' <summary>
    ''' イベントデリゲート
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント発生元行</param>
    '''=========================================================================================
    Public Delegate Sub C_ZaiCfChoseiKakuninHyoOutputMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiCfChoseiKakuninHyoOutputMeisaiRowChangeEvent)

#End Region

End Class
