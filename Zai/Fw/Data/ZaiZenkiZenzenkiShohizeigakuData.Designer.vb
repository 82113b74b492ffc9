Imports System
Imports System.Collections
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

'''<summary>
'''ZaiZenkiZenzenkiShohizeigakuData の概要の説明です。
'''</summary>
<Serializable(), _
 System.ComponentModel.ToolboxItem(True), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ZaiZenkiZenzenkiShohizeigakuData
    Inherits DataSet

    '''<summary>
    ''' TypedDataSetのIDを定数化
    '''</summary>
    Public Const TypeDataSetId As String = "ZaiZenkiZenzenkiShohizeigakuData"

    Private tableM_ZaiZenkiZenzenkiShohizeigaku As M_ZaiZenkiZenzenkiShohizeigakuDataTable

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        MyBase.New()
        '初期化
        InitClass()
        '変更監視
        Dim schemaChangedHandler As New System.ComponentModel.CollectionChangeEventHandler(AddressOf SchemaChanged)
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not strSchema Is Nothing Then
            Dim ds As DataSet = New DataSet()

            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            If Not ds.Tables("M_ZaiZenkiZenzenkiShohizeigaku") Is Nothing Then
                Me.Tables.Add(New M_ZaiZenkiZenzenkiShohizeigakuDataTable(ds.Tables("M_ZaiZenkiZenzenkiShohizeigaku")))
            End If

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

        Me.GetSerializationData(info, context)
        'イベント変更ハンドラー
        Dim schemaChangedHandler As New System.ComponentModel.CollectionChangeEventHandler(AddressOf SchemaChanged)
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' プロパティ M_ZaiZenkiZenzenkiShohizeigaku
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property M_ZaiZenkiZenzenkiShohizeigaku() As M_ZaiZenkiZenzenkiShohizeigakuDataTable
        Get
            Return Me.tableM_ZaiZenkiZenzenkiShohizeigaku
        End Get
    End Property

    ''' <summary>
    ''' データセットの複製
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ZaiZenkiZenzenkiShohizeigakuData = CType(MyBase.Clone, ZaiZenkiZenzenkiShohizeigakuData)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' テーブル設定判定
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' リレーション設定判定
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' xmlを読み込む
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        Me.Reset()
        Dim ds As DataSet = New DataSet()
        ds.ReadXml(reader)

        If Not ds.Tables("M_ZaiZenkiZenzenkiShohizeigaku") Is Nothing Then
            Me.Tables.Add(New M_ZaiZenkiZenzenkiShohizeigakuDataTable(ds.Tables("M_ZaiZenkiZenzenkiShohizeigaku")))
        End If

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
    ''' xschemaを得る
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))

        stream.Position = 0

        Return Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function


    Friend Sub InitVars()

        Me.tableM_ZaiZenkiZenzenkiShohizeigaku = CType(Me.Tables("M_ZaiZenkiZenzenkiShohizeigaku"), M_ZaiZenkiZenzenkiShohizeigakuDataTable)

        If Not Me.tableM_ZaiZenkiZenzenkiShohizeigaku Is Nothing Then
            Me.tableM_ZaiZenkiZenzenkiShohizeigaku.InitVars()
        End If

    End Sub

    Private Sub InitClass()

        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True

        Me.tableM_ZaiZenkiZenzenkiShohizeigaku = New M_ZaiZenkiZenzenkiShohizeigakuDataTable()
        Me.Tables.Add(Me.tableM_ZaiZenkiZenzenkiShohizeigaku)

    End Sub

    Private Function ShouldSerializeM_ZaiZenkiZenzenkiShohizeigaku() As Boolean
        Return False
    End Function


    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If e.Action = System.ComponentModel.CollectionChangeAction.Remove Then
            Me.InitVars()
        End If
    End Sub

    '''<summary>
    ''' DB行定義　M_ZaiZenkiZenzenkiShohizeigakuDataTable 
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_ZaiZenkiZenzenkiShohizeigakuDataTable
        Inherits DataTable
        Implements IEnumerable

        '変数定義
        Private columnJimushoID As DataColumn
        Private columnNaibuID As DataColumn
        Private columnKiKbn As DataColumn
        Private columnKazeiHyojungaku As DataColumn
        Private columnKazeiHyojungakuShohizei As DataColumn
        Private columnKazeiUriageKazeiShiire As DataColumn
        Private columnHikazeiUriageKazeiShiire As DataColumn
        Private columnKazeiHikazeiUriageKazeiShiire As DataColumn
        Private columnHenkantoTaika As DataColumn
        Private columnKashidaoreSonshitsu As DataColumn
        Private columnKojoTaishoShiireZeigaku As DataColumn
        Private columnHenkantoTaikaZeigaku As DataColumn
        Private columnKashidaoreZeigaku As DataColumn
        Private columnShohizeiHonsoku As DataColumn
        Private columnShohizeiKanni As DataColumn
        Private columnKazeiUriagedaka As DataColumn
        Private columnYushutuUriagedaka As DataColumn
        Private columnHiKazeiYushutuUriagedaka As DataColumn
        Private columnHiKazeiUriagedaka As DataColumn
        Private columnChihoShohizeiHonsoku As DataColumn
        Private columnChihoShohizeiKanni As DataColumn
        Private columnRowVersion As DataColumn
        Private columnLastUpdateUserID As DataColumn
        Private columnLastUpdateTime As DataColumn

        Friend Sub New()
            MyBase.New("M_ZaiZenkiZenzenkiShohizeigaku")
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

        ''' <summary>
        ''' 行数
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' 列定義　JimushoID
        ''' </summary>
        Friend ReadOnly Property JimushoIDColumn() As DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property

        ''' <summary>
        ''' 列定義　NaibuID
        ''' </summary>
        Friend ReadOnly Property NaibuIDColumn() As DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property

        ''' <summary>
        ''' 列定義　KiKbn
        ''' </summary>
        Friend ReadOnly Property KiKbnColumn() As DataColumn
            Get
                Return Me.columnKiKbn
            End Get
        End Property

        ''' <summary>
        ''' 列定義　KazeiHyojungaku
        ''' </summary>
        Friend ReadOnly Property KazeiHyojungakuColumn() As DataColumn
            Get
                Return Me.columnKazeiHyojungaku
            End Get
        End Property

        ''' <summary>
        ''' 列定義　KazeiHyojungakuShohizei
        ''' </summary>
        Friend ReadOnly Property KazeiHyojungakuShohizeiColumn() As DataColumn
            Get
                Return Me.columnKazeiHyojungakuShohizei
            End Get
        End Property

        ''' <summary>
        ''' 列定義　KazeiUriageKazeiShiire
        ''' </summary>
        Friend ReadOnly Property KazeiUriageKazeiShiireColumn() As DataColumn
            Get
                Return Me.columnKazeiUriageKazeiShiire
            End Get
        End Property

        ''' <summary>
        ''' 列定義　HikazeiUriageKazeiShiire
        ''' </summary>
        Friend ReadOnly Property HikazeiUriageKazeiShiireColumn() As DataColumn
            Get
                Return Me.columnHikazeiUriageKazeiShiire
            End Get
        End Property

        ''' <summary>
        ''' 列定義　KazeiHikazeiUriageKazeiShiire
        ''' </summary>
        Friend ReadOnly Property KazeiHikazeiUriageKazeiShiireColumn() As DataColumn
            Get
                Return Me.columnKazeiHikazeiUriageKazeiShiire
            End Get
        End Property

        ''' <summary>
        ''' 列定義　HenkantoTaika
        ''' </summary>
        Friend ReadOnly Property HenkantoTaikaColumn() As DataColumn
            Get
                Return Me.columnHenkantoTaika
            End Get
        End Property

        ''' <summary>
        ''' 列定義　KashidaoreSonshitsu
        ''' </summary>
        Friend ReadOnly Property KashidaoreSonshitsuColumn() As DataColumn
            Get
                Return Me.columnKashidaoreSonshitsu
            End Get
        End Property

        ''' <summary>
        ''' 列定義　KojoTaishoShiireZeigaku
        ''' </summary>
        Friend ReadOnly Property KojoTaishoShiireZeigakuColumn() As DataColumn
            Get
                Return Me.columnKojoTaishoShiireZeigaku
            End Get
        End Property

        ''' <summary>
        ''' 列定義　HenkantoTaikaZeigaku
        ''' </summary>
        Friend ReadOnly Property HenkantoTaikaZeigakuColumn() As DataColumn
            Get
                Return Me.columnHenkantoTaikaZeigaku
            End Get
        End Property

        ''' <summary>
        ''' 列定義　KashidaoreZeigaku
        ''' </summary>
        Friend ReadOnly Property KashidaoreZeigakuColumn() As DataColumn
            Get
                Return Me.columnKashidaoreZeigaku
            End Get
        End Property

        ''' <summary>
        ''' 列定義　ShohizeiHonsoku
        ''' </summary>
        Friend ReadOnly Property ShohizeiHonsokuColumn() As DataColumn
            Get
                Return Me.columnShohizeiHonsoku
            End Get
        End Property

        ''' <summary>
        ''' 列定義　ShohizeiKanni
        ''' </summary>
        Friend ReadOnly Property ShohizeiKanniColumn() As DataColumn
            Get
                Return Me.columnShohizeiKanni
            End Get
        End Property

        ''' <summary>
        ''' 列定義　KazeiUriagedaka
        ''' </summary>
        Friend ReadOnly Property KazeiUriagedakaColumn() As DataColumn
            Get
                Return Me.columnKazeiUriagedaka
            End Get
        End Property

        ''' <summary>
        ''' 列定義　YushutuUriagedaka
        ''' </summary>
        Friend ReadOnly Property YushutuUriagedakaColumn() As DataColumn
            Get
                Return Me.columnYushutuUriagedaka
            End Get
        End Property

        ''' <summary>
        ''' 列定義　HiKazeiYushutuUriagedaka
        ''' </summary>
        Friend ReadOnly Property HiKazeiYushutuUriagedakaColumn() As DataColumn
            Get
                Return Me.columnHiKazeiYushutuUriagedaka
            End Get
        End Property

        ''' <summary>
        ''' 列定義　HiKazeiUriagedaka
        ''' </summary>
        Friend ReadOnly Property HiKazeiUriagedakaColumn() As DataColumn
            Get
                Return Me.columnHiKazeiUriagedaka
            End Get
        End Property

        ''' <summary>
        ''' 列定義　ChihoShohizeiHonsoku
        ''' </summary>
        Friend ReadOnly Property ChihoShohizeiHonsokuColumn() As DataColumn
            Get
                Return Me.columnChihoShohizeiHonsoku
            End Get
        End Property

        ''' <summary>
        ''' 列定義　ChihoShohizeiKanni
        ''' </summary>
        Friend ReadOnly Property ChihoShohizeiKanniColumn() As DataColumn
            Get
                Return Me.columnChihoShohizeiKanni
            End Get
        End Property

        ''' <summary>
        ''' 列定義　RowVersion
        ''' </summary>
        Friend ReadOnly Property RowVersionColumn() As DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        ''' <summary>
        ''' 列定義　LastUpdateUserID
        ''' </summary>
        Friend ReadOnly Property LastUpdateUserIDColumn() As DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        ''' <summary>
        ''' 列定義　LastUpdateTime
        ''' </summary>
        Friend ReadOnly Property LastUpdateTimeColumn() As DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property

        ''' <summary>
        ''' インデックス
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As M_ZaiZenkiZenzenkiShohizeigakuRow
            Get
                Return CType(Me.Rows(index), M_ZaiZenkiZenzenkiShohizeigakuRow)
            End Get
        End Property

        ''' <summary>
        ''' イベント変更
        ''' </summary>
        Public Event M_ZaiZenkiZenzenkiShohizeigakuRowChanged As M_ZaiZenkiZenzenkiShohizeigakuRowChangeEventHandler

        ''' <summary>
        ''' イベント変更
        ''' </summary>
        Public Event M_ZaiZenkiZenzenkiShohizeigakuRowChanging As M_ZaiZenkiZenzenkiShohizeigakuRowChangeEventHandler

        ''' <summary>
        ''' イベント変更
        ''' </summary>
        Public Event M_ZaiZenkiZenzenkiShohizeigakuRowDeleted As M_ZaiZenkiZenzenkiShohizeigakuRowChangeEventHandler

        ''' <summary>
        ''' イベント変更
        ''' </summary>
        Public Event M_ZaiZenkiZenzenkiShohizeigakuRowDeleting As M_ZaiZenkiZenzenkiShohizeigakuRowChangeEventHandler

        ''' <summary>
        ''' M_ZaiZenkiZenzenkiShohizeigakuRowの追加
        ''' </summary>
        Public Overloads Sub AddM_ZaiZenkiZenzenkiShohizeigakuRow(ByVal row As M_ZaiZenkiZenzenkiShohizeigakuRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' M_ZaiZenkiZenzenkiShohizeigakuRowの追加
        ''' </summary>
        Public Overloads Function AddM_ZaiZenkiZenzenkiShohizeigakuRow( _
                               ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               ByVal KiKbn As String, _
                               ByVal KazeiHyojungaku As Decimal, _
                               ByVal KazeiHyojungakuShohizei As Decimal, _
                               ByVal KazeiUriageKazeiShiire As Decimal, _
                               ByVal HikazeiUriageKazeiShiire As Decimal, _
                               ByVal KazeiHikazeiUriageKazeiShiire As Decimal, _
                               ByVal HenkantoTaika As Decimal, _
                               ByVal KashidaoreSonshitsu As Decimal, _
                               ByVal KojoTaishoShiireZeigaku As Decimal, _
                               ByVal HenkantoTaikaZeigaku As Decimal, _
                               ByVal KashidaoreZeigaku As Decimal, _
                               ByVal ShohizeiHonsoku As Decimal, _
                               ByVal ShohizeiKanni As Decimal, _
                               ByVal KazeiUriagedaka As Decimal, _
                               ByVal YushutuUriagedaka As Decimal, _
                               ByVal HiKazeiYushutuUriagedaka As Decimal, _
                               ByVal HiKazeiUriagedaka As Decimal, _
                               ByVal ChihoShohizeiHonsoku As Decimal, _
                               ByVal ChihoShohizeiKanni As Decimal, _
                               ByVal RowVersion() As Byte, _
                               ByVal LastUpdateUserID As String, _
                               ByVal LastUpdateTime As Date) As M_ZaiZenkiZenzenkiShohizeigakuRow

            Dim rowM_ZaiZenkiZenzenkiShohizeigakuRow As M_ZaiZenkiZenzenkiShohizeigakuRow = CType(Me.NewRow, M_ZaiZenkiZenzenkiShohizeigakuRow)

            rowM_ZaiZenkiZenzenkiShohizeigakuRow.ItemArray = New Object() {JimushoID, _
                        NaibuID, _
                        KiKbn, _
                        KazeiHyojungaku, _
                        KazeiHyojungakuShohizei, _
                        KazeiUriageKazeiShiire, _
                        HikazeiUriageKazeiShiire, _
                        KazeiHikazeiUriageKazeiShiire, _
                        HenkantoTaika, _
                        KashidaoreSonshitsu, _
                        KojoTaishoShiireZeigaku, _
                        HenkantoTaikaZeigaku, _
                        KashidaoreZeigaku, _
                        ShohizeiHonsoku, _
                        ShohizeiKanni, _
                        KazeiUriagedaka, _
                        YushutuUriagedaka, _
                        HiKazeiYushutuUriagedaka, _
                        HiKazeiUriagedaka, _
                        ChihoShohizeiHonsoku, _
                        ChihoShohizeiKanni, _
                        RowVersion, _
                        LastUpdateUserID, _
                        LastUpdateTime}
            Me.Rows.Add(rowM_ZaiZenkiZenzenkiShohizeigakuRow)

            Return rowM_ZaiZenkiZenzenkiShohizeigakuRow
        End Function

        ''' <summary>
        ''' M_ZaiZenkiZenzenkiShohizeigakuRowの検索
        ''' </summary>
        Public Function FindByJimushoIDNaibuIDKiKbn(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KiKbn As String) As M_ZaiZenkiZenzenkiShohizeigakuRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, KiKbn}), M_ZaiZenkiZenzenkiShohizeigakuRow)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' スキーマを含めデータテーブルを複製
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As M_ZaiZenkiZenzenkiShohizeigakuDataTable = CType(MyBase.Clone, M_ZaiZenkiZenzenkiShohizeigakuDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' 空のDataTableを作成
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New M_ZaiZenkiZenzenkiShohizeigakuDataTable()
        End Function


        '''<summary>
        ''' 初期化
        '''</summary>
        '''<remarks>
        ''' カラムを追加した場合は、必ず InitVars を更新する必要があります。
        '''</remarks>
        Friend Sub InitVars()

            Me.columnJimushoID = Me.Columns("JimushoID")
            Me.columnNaibuID = Me.Columns("NaibuID")
            Me.columnKiKbn = Me.Columns("KiKbn")
            Me.columnKazeiHyojungaku = Me.Columns("KazeiHyojungaku")
            Me.columnKazeiHyojungakuShohizei = Me.Columns("KazeiHyojungakuShohizei")
            Me.columnKazeiUriageKazeiShiire = Me.Columns("KazeiUriageKazeiShiire")
            Me.columnHikazeiUriageKazeiShiire = Me.Columns("HikazeiUriageKazeiShiire")
            Me.columnKazeiHikazeiUriageKazeiShiire = Me.Columns("KazeiHikazeiUriageKazeiShiire")
            Me.columnHenkantoTaika = Me.Columns("HenkantoTaika")
            Me.columnKashidaoreSonshitsu = Me.Columns("KashidaoreSonshitsu")
            Me.columnKojoTaishoShiireZeigaku = Me.Columns("KojoTaishoShiireZeigaku")
            Me.columnHenkantoTaikaZeigaku = Me.Columns("HenkantoTaikaZeigaku")
            Me.columnKashidaoreZeigaku = Me.Columns("KashidaoreZeigaku")
            Me.columnShohizeiHonsoku = Me.Columns("ShohizeiHonsoku")
            Me.columnShohizeiKanni = Me.Columns("ShohizeiKanni")
            Me.columnKazeiUriagedaka = Me.Columns("KazeiUriagedaka")
            Me.columnYushutuUriagedaka = Me.Columns("YushutuUriagedaka")
            Me.columnHiKazeiYushutuUriagedaka = Me.Columns("HiKazeiYushutuUriagedaka")
            Me.columnHiKazeiUriagedaka = Me.Columns("HiKazeiUriagedaka")
            Me.columnChihoShohizeiHonsoku = Me.Columns("ChihoShohizeiHonsoku")
            Me.columnChihoShohizeiKanni = Me.Columns("ChihoShohizeiKanni")
            Me.columnRowVersion = Me.Columns("RowVersion")
            Me.columnLastUpdateUserID = Me.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = Me.Columns("LastUpdateTime")

        End Sub

        '''<summary>
        ''' 初期化
        '''</summary>
        Private Sub InitClass()

            Me.columnJimushoID = New DataColumn("JimushoID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New DataColumn("NaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNaibuID)
            Me.columnKiKbn = New DataColumn("KiKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKiKbn)
            Me.columnKazeiHyojungaku = New DataColumn("KazeiHyojungaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiHyojungaku)
            Me.columnKazeiHyojungakuShohizei = New DataColumn("KazeiHyojungakuShohizei", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiHyojungakuShohizei)
            Me.columnKazeiUriageKazeiShiire = New DataColumn("KazeiUriageKazeiShiire", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiUriageKazeiShiire)
            Me.columnHikazeiUriageKazeiShiire = New DataColumn("HikazeiUriageKazeiShiire", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHikazeiUriageKazeiShiire)
            Me.columnKazeiHikazeiUriageKazeiShiire = New DataColumn("KazeiHikazeiUriageKazeiShiire", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiHikazeiUriageKazeiShiire)
            Me.columnHenkantoTaika = New DataColumn("HenkantoTaika", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHenkantoTaika)
            Me.columnKashidaoreSonshitsu = New DataColumn("KashidaoreSonshitsu", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKashidaoreSonshitsu)
            Me.columnKojoTaishoShiireZeigaku = New DataColumn("KojoTaishoShiireZeigaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKojoTaishoShiireZeigaku)
            Me.columnHenkantoTaikaZeigaku = New DataColumn("HenkantoTaikaZeigaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHenkantoTaikaZeigaku)
            Me.columnKashidaoreZeigaku = New DataColumn("KashidaoreZeigaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKashidaoreZeigaku)
            Me.columnShohizeiHonsoku = New DataColumn("ShohizeiHonsoku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnShohizeiHonsoku)
            Me.columnShohizeiKanni = New DataColumn("ShohizeiKanni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnShohizeiKanni)
            Me.columnKazeiUriagedaka = New DataColumn("KazeiUriagedaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiUriagedaka)
            Me.columnYushutuUriagedaka = New DataColumn("YushutuUriagedaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnYushutuUriagedaka)
            Me.columnHiKazeiYushutuUriagedaka = New DataColumn("HiKazeiYushutuUriagedaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHiKazeiYushutuUriagedaka)
            Me.columnHiKazeiUriagedaka = New DataColumn("HiKazeiUriagedaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHiKazeiUriagedaka)
            Me.columnChihoShohizeiHonsoku = New DataColumn("ChihoShohizeiHonsoku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnChihoShohizeiHonsoku)
            Me.columnChihoShohizeiKanni = New DataColumn("ChihoShohizeiKanni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnChihoShohizeiKanni)
            Me.columnRowVersion = New DataColumn("RowVersion", GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New DataColumn("LastUpdateUserID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New DataColumn("LastUpdateTime", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLastUpdateTime)

            Me.Constraints.Add(New UniqueConstraint("ZaiZenkiZenzenkiShohizeigakuDataKey1", New DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnKiKbn}, True))

            'プロパティ
            Me.columnJimushoID.AllowDBNull = False
            Me.columnNaibuID.AllowDBNull = False
            Me.columnKiKbn.AllowDBNull = False

        End Sub

        ''' <summary>
        ''' 新規作成
        ''' </summary>
        Public Function NewM_ZaiZenkiZenzenkiShohizeigakuRow() As M_ZaiZenkiZenzenkiShohizeigakuRow
            Return CType(Me.NewRow, M_ZaiZenkiZenzenkiShohizeigakuRow)
        End Function

        ''' <summary>
        ''' 新規作成
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New M_ZaiZenkiZenzenkiShohizeigakuRow(builder)
        End Function

        ''' <summary>
        ''' 行定義
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(M_ZaiZenkiZenzenkiShohizeigakuRow)
        End Function

        ''' <summary>
        ''' イベント変更通知
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_ZaiZenkiZenzenkiShohizeigakuRowChangedEvent) Is Nothing) Then
                RaiseEvent M_ZaiZenkiZenzenkiShohizeigakuRowChanged(Me, New M_ZaiZenkiZenzenkiShohizeigakuRowChangeEvent(CType(e.Row, M_ZaiZenkiZenzenkiShohizeigakuRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' イベント変更通知
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_ZaiZenkiZenzenkiShohizeigakuRowChangingEvent) Is Nothing) Then
                RaiseEvent M_ZaiZenkiZenzenkiShohizeigakuRowChanging(Me, New M_ZaiZenkiZenzenkiShohizeigakuRowChangeEvent(CType(e.Row, M_ZaiZenkiZenzenkiShohizeigakuRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' イベント変更通知
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_ZaiZenkiZenzenkiShohizeigakuRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_ZaiZenkiZenzenkiShohizeigakuRowDeleted(Me, New M_ZaiZenkiZenzenkiShohizeigakuRowChangeEvent(CType(e.Row, M_ZaiZenkiZenzenkiShohizeigakuRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' イベント変更通知
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_ZaiZenkiZenzenkiShohizeigakuRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_ZaiZenkiZenzenkiShohizeigakuRowDeleting(Me, New M_ZaiZenkiZenzenkiShohizeigakuRowChangeEvent(CType(e.Row, M_ZaiZenkiZenzenkiShohizeigakuRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' 削除
        ''' </summary>
        Public Sub RemoveM_ZaiZenkiZenzenkiShohizeigakuRow(ByVal row As M_ZaiZenkiZenzenkiShohizeigakuRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    ''' DB行定義　M_ZaiZenkiZenzenkiShohizeigakuRow 
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_ZaiZenkiZenzenkiShohizeigakuRow
        Inherits DataRow

        Private tableM_ZaiZenkiZenzenkiShohizeigaku As M_ZaiZenkiZenzenkiShohizeigakuDataTable


        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_ZaiZenkiZenzenkiShohizeigaku = CType(Me.Table, M_ZaiZenkiZenzenkiShohizeigakuDataTable)
        End Sub

        ''' <summary>
        ''' プロパティ　NJimushoID
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　JimushoID
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NNaibuID
        ''' </summary>
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NaibuID
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NKiKbn
        ''' </summary>
        Public Property NKiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　KiKbn
        ''' </summary>
        Public Property KiKbn() As String
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KiKbnColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NKazeiHyojungaku
        ''' </summary>
        Public Property NKazeiHyojungaku() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiHyojungakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiHyojungakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　KazeiHyojungaku
        ''' </summary>
        Public Property KazeiHyojungaku() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiHyojungakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiHyojungakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NKazeiHyojungakuShohizei
        ''' </summary>
        Public Property NKazeiHyojungakuShohizei() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiHyojungakuShohizeiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiHyojungakuShohizeiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　KazeiHyojungakuShohizei
        ''' </summary>
        Public Property KazeiHyojungakuShohizei() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiHyojungakuShohizeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiHyojungakuShohizeiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NKazeiUriageKazeiShiire
        ''' </summary>
        Public Property NKazeiUriageKazeiShiire() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiUriageKazeiShiireColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiUriageKazeiShiireColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　KazeiUriageKazeiShiire
        ''' </summary>
        Public Property KazeiUriageKazeiShiire() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiUriageKazeiShiireColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiUriageKazeiShiireColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NHikazeiUriageKazeiShiire
        ''' </summary>
        Public Property NHikazeiUriageKazeiShiire() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HikazeiUriageKazeiShiireColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HikazeiUriageKazeiShiireColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　HikazeiUriageKazeiShiire
        ''' </summary>
        Public Property HikazeiUriageKazeiShiire() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HikazeiUriageKazeiShiireColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HikazeiUriageKazeiShiireColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NKazeiHikazeiUriageKazeiShiire
        ''' </summary>
        Public Property NKazeiHikazeiUriageKazeiShiire() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiHikazeiUriageKazeiShiireColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiHikazeiUriageKazeiShiireColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　KazeiHikazeiUriageKazeiShiire
        ''' </summary>
        Public Property KazeiHikazeiUriageKazeiShiire() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiHikazeiUriageKazeiShiireColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiHikazeiUriageKazeiShiireColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NHenkantoTaika
        ''' </summary>
        Public Property NHenkantoTaika() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HenkantoTaikaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HenkantoTaikaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　HenkantoTaika
        ''' </summary>
        Public Property HenkantoTaika() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HenkantoTaikaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HenkantoTaikaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NKashidaoreSonshitsu
        ''' </summary>
        Public Property NKashidaoreSonshitsu() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KashidaoreSonshitsuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KashidaoreSonshitsuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　KashidaoreSonshitsu
        ''' </summary>
        Public Property KashidaoreSonshitsu() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KashidaoreSonshitsuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KashidaoreSonshitsuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NKojoTaishoShiireZeigaku
        ''' </summary>
        Public Property NKojoTaishoShiireZeigaku() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KojoTaishoShiireZeigakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KojoTaishoShiireZeigakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　KojoTaishoShiireZeigaku
        ''' </summary>
        Public Property KojoTaishoShiireZeigaku() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KojoTaishoShiireZeigakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KojoTaishoShiireZeigakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NHenkantoTaikaZeigaku
        ''' </summary>
        Public Property NHenkantoTaikaZeigaku() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HenkantoTaikaZeigakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HenkantoTaikaZeigakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　HenkantoTaikaZeigaku
        ''' </summary>
        Public Property HenkantoTaikaZeigaku() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HenkantoTaikaZeigakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HenkantoTaikaZeigakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NKashidaoreZeigaku
        ''' </summary>
        Public Property NKashidaoreZeigaku() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KashidaoreZeigakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KashidaoreZeigakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　KashidaoreZeigaku
        ''' </summary>
        Public Property KashidaoreZeigaku() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KashidaoreZeigakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KashidaoreZeigakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NShohizeiHonsoku
        ''' </summary>
        Public Property NShohizeiHonsoku() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ShohizeiHonsokuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ShohizeiHonsokuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　ShohizeiHonsoku
        ''' </summary>
        Public Property ShohizeiHonsoku() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ShohizeiHonsokuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ShohizeiHonsokuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NShohizeiKanni
        ''' </summary>
        Public Property NShohizeiKanni() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ShohizeiKanniColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ShohizeiKanniColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　ShohizeiKanni
        ''' </summary>
        Public Property ShohizeiKanni() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ShohizeiKanniColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ShohizeiKanniColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NKazeiUriagedaka
        ''' </summary>
        Public Property NKazeiUriagedaka() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiUriagedakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiUriagedakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　KazeiUriagedaka
        ''' </summary>
        Public Property KazeiUriagedaka() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiUriagedakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiUriagedakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NYushutuUriagedaka
        ''' </summary>
        Public Property NYushutuUriagedaka() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.YushutuUriagedakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.YushutuUriagedakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　YushutuUriagedaka
        ''' </summary>
        Public Property YushutuUriagedaka() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.YushutuUriagedakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.YushutuUriagedakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NHiKazeiYushutuUriagedaka
        ''' </summary>
        Public Property NHiKazeiYushutuUriagedaka() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HiKazeiYushutuUriagedakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HiKazeiYushutuUriagedakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　HiKazeiYushutuUriagedaka
        ''' </summary>
        Public Property HiKazeiYushutuUriagedaka() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HiKazeiYushutuUriagedakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HiKazeiYushutuUriagedakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NHiKazeiUriagedaka
        ''' </summary>
        Public Property NHiKazeiUriagedaka() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HiKazeiUriagedakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HiKazeiUriagedakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　HiKazeiUriagedaka
        ''' </summary>
        Public Property HiKazeiUriagedaka() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HiKazeiUriagedakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HiKazeiUriagedakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NChihoShohizeiHonsoku
        ''' </summary>
        Public Property NChihoShohizeiHonsoku() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ChihoShohizeiHonsokuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ChihoShohizeiHonsokuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　ChihoShohizeiHonsoku
        ''' </summary>
        Public Property ChihoShohizeiHonsoku() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ChihoShohizeiHonsokuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ChihoShohizeiHonsokuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NChihoShohizeiKanni
        ''' </summary>
        Public Property NChihoShohizeiKanni() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ChihoShohizeiKanniColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ChihoShohizeiKanniColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　ChihoShohizeiKanni
        ''' </summary>
        Public Property ChihoShohizeiKanni() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ChihoShohizeiKanniColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ChihoShohizeiKanniColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NRowVersion
        ''' </summary>
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　RowVersion
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.RowVersionColumn.ColumnName), Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NLastUpdateUserID
        ''' </summary>
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　LastUpdateUserID
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.LastUpdateUserIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　NLastUpdateTime
        ''' </summary>
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ　LastUpdateTime
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' NULLかどうか
        ''' </summary>
        Public Function IsKazeiHyojungakuNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiHyojungakuColumn.ColumnName)
        End Function

        ''' <summary>
        ''' 初期化
        ''' </summary>
        Public Sub SetKazeiHyojungakuNull()
            Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiHyojungakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' NULLかどうか
        ''' </summary>
        Public Function IsKazeiHyojungakuShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiHyojungakuShohizeiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' 初期化
        ''' </summary>
        Public Sub SetKazeiHyojungakuShohizeiNull()
            Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiHyojungakuShohizeiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' NULLかどうか
        ''' </summary>
        Public Function IsKazeiUriageKazeiShiireNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiUriageKazeiShiireColumn.ColumnName)
        End Function

        ''' <summary>
        ''' 初期化
        ''' </summary>
        Public Sub SetKazeiUriageKazeiShiireNull()
            Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiUriageKazeiShiireColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' NULLかどうか
        ''' </summary>
        Public Function IsHikazeiUriageKazeiShiireNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HikazeiUriageKazeiShiireColumn.ColumnName)
        End Function

        ''' <summary>
        ''' 初期化
        ''' </summary>
        Public Sub SetHikazeiUriageKazeiShiireNull()
            Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HikazeiUriageKazeiShiireColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' NULLかどうか
        ''' </summary>
        Public Function IsKazeiHikazeiUriageKazeiShiireNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiHikazeiUriageKazeiShiireColumn.ColumnName)
        End Function

        ''' <summary>
        ''' 初期化
        ''' </summary>
        Public Sub SetKazeiHikazeiUriageKazeiShiireNull()
            Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiHikazeiUriageKazeiShiireColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' NULLかどうか
        ''' </summary>
        Public Function IsHenkantoTaikaNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HenkantoTaikaColumn.ColumnName)
        End Function

        ''' <summary>
        ''' 初期化
        ''' </summary>
        Public Sub SetHenkantoTaikaNull()
            Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HenkantoTaikaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' NULLかどうか
        ''' </summary>
        Public Function IsKashidaoreSonshitsuNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KashidaoreSonshitsuColumn.ColumnName)
        End Function

        ''' <summary>
        ''' 初期化
        ''' </summary>
        Public Sub SetKashidaoreSonshitsuNull()
            Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KashidaoreSonshitsuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' NULLかどうか
        ''' </summary>
        Public Function IsKojoTaishoShiireZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KojoTaishoShiireZeigakuColumn.ColumnName)
        End Function

        ''' <summary>
        ''' 初期化
        ''' </summary>
        Public Sub SetKojoTaishoShiireZeigakuNull()
            Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KojoTaishoShiireZeigakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' NULLかどうか
        ''' </summary>
        Public Function IsHenkantoTaikaZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HenkantoTaikaZeigakuColumn.ColumnName)
        End Function

        ''' <summary>
        ''' 初期化
        ''' </summary>
        Public Sub SetHenkantoTaikaZeigakuNull()
            Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HenkantoTaikaZeigakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' NULLかどうか
        ''' </summary>
        Public Function IsKashidaoreZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KashidaoreZeigakuColumn.ColumnName)
        End Function

        ''' <summary>
        ''' 初期化
        ''' </summary>
        Public Sub SetKashidaoreZeigakuNull()
            Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KashidaoreZeigakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' NULLかどうか
        ''' </summary>
        Public Function IsShohizeiHonsokuNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ShohizeiHonsokuColumn.ColumnName)
        End Function

        ''' <summary>
        ''' 初期化
        ''' </summary>
        Public Sub SetShohizeiHonsokuNull()
            Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ShohizeiHonsokuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' NULLかどうか
        ''' </summary>
        Public Function IsShohizeiKanniNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ShohizeiKanniColumn.ColumnName)
        End Function

        ''' <summary>
        ''' 初期化
        ''' </summary>
        Public Sub SetShohizeiKanniNull()
            Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ShohizeiKanniColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' NULLかどうか
        ''' </summary>
        Public Function IsKazeiUriagedakaNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiUriagedakaColumn.ColumnName)
        End Function

        ''' <summary>
        ''' 初期化
        ''' </summary>
        Public Sub SetKazeiUriagedakaNull()
            Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.KazeiUriagedakaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' NULLかどうか
        ''' </summary>
        Public Function IsYushutuUriagedakaNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.YushutuUriagedakaColumn.ColumnName)
        End Function

        ''' <summary>
        ''' 初期化
        ''' </summary>
        Public Sub SetYushutuUriagedakaNull()
            Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.YushutuUriagedakaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' NULLかどうか
        ''' </summary>
        Public Function IsHiKazeiYushutuUriagedakaNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HiKazeiYushutuUriagedakaColumn.ColumnName)
        End Function

        ''' <summary>
        ''' 初期化
        ''' </summary>
        Public Sub SetHiKazeiYushutuUriagedakaNull()
            Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HiKazeiYushutuUriagedakaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' NULLかどうか
        ''' </summary>
        Public Function IsHiKazeiUriagedakaNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HiKazeiUriagedakaColumn.ColumnName)
        End Function

        ''' <summary>
        ''' 初期化
        ''' </summary>
        Public Sub SetHiKazeiUriagedakaNull()
            Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.HiKazeiUriagedakaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' NULLかどうか
        ''' </summary>
        Public Function IsChihoShohizeiHonsokuNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ChihoShohizeiHonsokuColumn.ColumnName)
        End Function

        ''' <summary>
        ''' 初期化
        ''' </summary>
        Public Sub SetChihoShohizeiHonsokuNull()
            Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ChihoShohizeiHonsokuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' NULLかどうか
        ''' </summary>
        Public Function IsChihoShohizeiKanniNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ChihoShohizeiKanniColumn.ColumnName)
        End Function

        ''' <summary>
        ''' 初期化
        ''' </summary>
        Public Sub SetChihoShohizeiKanniNull()
            Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.ChihoShohizeiKanniColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' NULLかどうか
        ''' </summary>
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.RowVersionColumn.ColumnName)
        End Function

        ''' <summary>
        ''' 初期化
        ''' </summary>
        Public Sub SetRowVersionNull()
            Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.RowVersionColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' NULLかどうか
        ''' </summary>
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.LastUpdateUserIDColumn.ColumnName)
        End Function

        ''' <summary>
        ''' 初期化
        ''' </summary>
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.LastUpdateUserIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' NULLかどうか
        ''' </summary>
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.LastUpdateTimeColumn.ColumnName)
        End Function

        ''' <summary>
        ''' 初期化
        ''' </summary>
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_ZaiZenkiZenzenkiShohizeigaku.LastUpdateTimeColumn.ColumnName) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    ''' 行変更イベント　M_ZaiZenkiZenzenkiShohizeigakuRowChangeEvent 
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_ZaiZenkiZenzenkiShohizeigakuRowChangeEvent
        Inherits EventArgs

        Private eventRow As M_ZaiZenkiZenzenkiShohizeigakuRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As M_ZaiZenkiZenzenkiShohizeigakuRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' 行定義
        ''' </summary>
        Public ReadOnly Property Row() As M_ZaiZenkiZenzenkiShohizeigakuRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' アクション
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub M_ZaiZenkiZenzenkiShohizeigakuRowChangeEventHandler(ByVal sender As Object, ByVal e As M_ZaiZenkiZenzenkiShohizeigakuRowChangeEvent)

End Class
