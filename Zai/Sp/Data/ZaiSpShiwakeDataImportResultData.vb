' Result data for the journal detail import screen. It holds builder info and early consumption
' tax info, basic info, the account and sub-account masters, builder department info, and the
' division, taxation division, taxation division setting, tax rate and confirmation mark masters.
' It also holds journal slip data, the element identification master, the imported journal slip
' data, the history master, billing-division data and sticky-note data, plus a flag for a saved
' server account master. Dispose releases the datasets, guarding only the four that are declared
' beside their properties.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
''' <summary>
''' 仕訳明細データインポート画面の結果データクラスです
''' </summary>
Public Class ZaiSpShiwakeDataImportResultData
    Inherits Framework.Data.ResultData

#Region "メンバー変数"
    ''' <summary>
    ''' None of these fields is created with New, so every one is Nothing until a caller assigns it
    ''' through its property.
    ''' </summary>
    Private m_CmmKomonsakiInfo As CmmKomonsakiInfoData                 '工務店情報
    Private m_ZaiBasicInfo As ZaiBasicInfoData          '現場人工データ
    Private m_ZaiKanjoKamoku As ZaiKanjoKamokuData        '勘定科目マスタ
    Private m_ZaiHojoKamoku As ZaiHojoKamokuData     '補助科目マスタ
    Private m_CmmZaiKomonsakiBumonInfo As CmmZaiKomonsakiBumonInfoData    '工務店部門情報Data
    Private m_ZaiKbnNameInfo As ZaiKbnNameInfoData  '区分マスタ
    Private m_ZaiKazeiKbn As ZaiKazeiKbnData        '課税区分マスタ
    Private m_ZaiKazeiKbnSettei As ZaiKazeiKbnSetteiData    '課税区分設定マスタ
    Private m_ZaiZeiritsu As ZaiZeiritsuData        '税率マスタ
    Private m_ZaiKakuninMark As ZaiKakuninMarkData  '確認マークマスタ
    ''' <summary>
    ''' Journal slip dataset of type ZaiShiwakeDenpyoData, separate from the imported slip data of
    ''' type CZaiImportShiwakeDenpyoData below; the two are set and disposed independently.
    ''' </summary>
    Private m_ZaiShiwakeDenpyo As ZaiShiwakeDenpyoData  '仕訳伝票データ
    Private m_ZaiYosoShikibetsu As ZaiYosoShikibetsuData  '要素識別マスタ
    Private m_ImportShiwakeDenpyoData As CZaiImportShiwakeDenpyoData   'インポート仕訳伝票データクラス
    ''' <summary>
    ''' Defaults to False, so a result that never sets it reads as no account master saved.
    ''' </summary>
    Private m_KanjoKamokuSaveFlag As Boolean

#End Region

#Region "プロパティ"

    ''' <summary>工務店情報プロパティ</summary>
    Public Property CmmKomonsakiInfo() As CmmKomonsakiInfoData
        Get
            Return Me.m_CmmKomonsakiInfo
        End Get
        Set(ByVal Value As CmmKomonsakiInfoData)
            Me.m_CmmKomonsakiInfo = Value
        End Set
    End Property
    ''' <summary>
    ''' Declared beside its property; unlike the fields above, Dispose checks it for Nothing before
    ''' releasing it.
    ''' </summary>
    Private _CmmKomonsakiEarlyShohizeiInfo As CmmKomonsakiEarlyShohizeiInfoData
    Public Property CmmKomonsakiEarlyShohizeiInfo() As CmmKomonsakiEarlyShohizeiInfoData
        Get
            Return _CmmKomonsakiEarlyShohizeiInfo
        End Get
        Set(value As CmmKomonsakiEarlyShohizeiInfoData)
            _CmmKomonsakiEarlyShohizeiInfo = value
        End Set
    End Property

    ''' <summary>現場人工データプロパティ</summary>
    Public Property ZaiBasicInfo() As ZaiBasicInfoData
        Get
            Return Me.m_ZaiBasicInfo
        End Get
        Set(ByVal Value As ZaiBasicInfoData)
            Me.m_ZaiBasicInfo = Value
        End Set
    End Property

    ''' <summary>勘定科目マスタプロパティ</summary>
    Public Property ZaiKanjoKamoku() As ZaiKanjoKamokuData
        Get
            Return Me.m_ZaiKanjoKamoku
        End Get
        Set(ByVal Value As ZaiKanjoKamokuData)
            Me.m_ZaiKanjoKamoku = Value
        End Set
    End Property

    ''' <summary>補助科目マスタプロパティ</summary>
    Public Property ZaiHojoKamoku() As ZaiHojoKamokuData
        Get
            Return Me.m_ZaiHojoKamoku
        End Get
        Set(ByVal Value As ZaiHojoKamokuData)
            Me.m_ZaiHojoKamoku = Value
        End Set
    End Property

    ''' <summary>工務店部門情報Dataプロパティ</summary>
    Public Property CmmZaiBumonInfo() As CmmZaiKomonsakiBumonInfoData
        Get
            Return Me.m_CmmZaiKomonsakiBumonInfo
        End Get
        Set(ByVal Value As CmmZaiKomonsakiBumonInfoData)
            Me.m_CmmZaiKomonsakiBumonInfo = Value
        End Set
    End Property

    ''' <summary>区分マスタプロパティ</summary>
    Public Property ZaiKbnNameInfo() As ZaiKbnNameInfoData
        Get
            Return Me.m_ZaiKbnNameInfo
        End Get
        Set(ByVal Value As ZaiKbnNameInfoData)
            Me.m_ZaiKbnNameInfo = Value
        End Set
    End Property

    ''' <summary>課税区分マスタプロパティ</summary>
    Public Property ZaiKazeiKbn() As ZaiKazeiKbnData
        Get
            Return Me.m_ZaiKazeiKbn
        End Get
        Set(ByVal Value As ZaiKazeiKbnData)
            Me.m_ZaiKazeiKbn = Value
        End Set
    End Property

    ''' <summary>課税区分設定マスタプロパティ</summary>
    Public Property ZaiKazeiKbnSettei() As ZaiKazeiKbnSetteiData
        Get
            Return Me.m_ZaiKazeiKbnSettei
        End Get
        Set(ByVal Value As ZaiKazeiKbnSetteiData)
            Me.m_ZaiKazeiKbnSettei = Value
        End Set
    End Property

    ''' <summary>税率マスタプロパティ</summary>
    Public Property ZaiZeiritsu() As ZaiZeiritsuData
        Get
            Return Me.m_ZaiZeiritsu
        End Get
        Set(ByVal Value As ZaiZeiritsuData)
            Me.m_ZaiZeiritsu = Value
        End Set
    End Property

    ''' <summary>確認マークマスタプロパティ</summary>
    Public Property ZaiKakuninMark() As ZaiKakuninMarkData
        Get
            Return Me.m_ZaiKakuninMark
        End Get
        Set(ByVal Value As ZaiKakuninMarkData)
            Me.m_ZaiKakuninMark = Value
        End Set
    End Property

    ''' <summary>仕訳伝票データプロパティ</summary>
    Public Property ZaiShiwakeDenpyo() As ZaiShiwakeDenpyoData
        Get
            Return Me.m_ZaiShiwakeDenpyo
        End Get
        Set(ByVal Value As ZaiShiwakeDenpyoData)
            Me.m_ZaiShiwakeDenpyo = Value
        End Set
    End Property

    ''' <summary>要素識別マスタプロパティ</summary>
    Public Property ZaiYosoShikibetsu() As ZaiYosoShikibetsuData
        Get
            Return Me.m_ZaiYosoShikibetsu
        End Get
        Set(ByVal Value As ZaiYosoShikibetsuData)
            Me.m_ZaiYosoShikibetsu = Value
        End Set
    End Property

    ''' <summary>インポート仕訳伝票データプロパティ</summary>
    ''' <value>インポート仕訳伝票データを設定します</value>
    Public Property ImportShiwakeDenpyo() As CZaiImportShiwakeDenpyoData
        Get
            Return Me.m_ImportShiwakeDenpyoData
        End Get
        Set(ByVal Value As CZaiImportShiwakeDenpyoData)
            Me.m_ImportShiwakeDenpyoData = Value
        End Set
    End Property

    ''' <summary>サーバーの勘定科目マスタを登録・更新したフラグのプロパティ</summary>
    Public Property KanjoKamokuSaveFlag() As Boolean
        Get
            Return Me.m_KanjoKamokuSaveFlag
        End Get
        Set(ByVal Value As Boolean)
            Me.m_KanjoKamokuSaveFlag = Value
        End Set
    End Property
    ''' <summary>
    ''' History master, Nothing until set; Dispose releases it only when present.
    ''' </summary>
    Private _ZaiHistoryMaster As ZaiHistoryMasterData
    Public Property ZaiHistoryMaster() As ZaiHistoryMasterData
        Get
            Return _ZaiHistoryMaster
        End Get
        Set(ByVal value As ZaiHistoryMasterData)
            _ZaiHistoryMaster = value
        End Set
    End Property
    Private _ShiwakeImportExportSeikyuData As ZaiSeikyuKbnInfoData
    Public Property ShiwakeImportExportSeikyuData() As ZaiSeikyuKbnInfoData
        Get
            Return _ShiwakeImportExportSeikyuData
        End Get
        Set(ByVal value As ZaiSeikyuKbnInfoData)
            _ShiwakeImportExportSeikyuData = value
        End Set
    End Property
    ''' <summary>
    ''' Sticky-note data; like the other fields declared beside their properties it may stay
    ''' Nothing, which Dispose allows.
    ''' </summary>
    Private _ZaiFusen As ZaiFusenData
    Public Property ZaiFusen() As ZaiFusenData
        Get
            Return _ZaiFusen
        End Get
        Set(ByVal value As ZaiFusenData)
            _ZaiFusen = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Disposes the thirteen member-region datasets in declaration order without null checks, so
    ''' each must be assigned first. One that is Nothing throws and stops the rest, including the
    ''' four guarded ones after it. References are not cleared, so the getters still return the
    ''' disposed objects.
    ''' </summary>
    Public Sub Dispose()
        Me.m_CmmKomonsakiInfo.Dispose()
        Me.m_ZaiBasicInfo.Dispose()
        Me.m_ZaiKanjoKamoku.Dispose()
        Me.m_ZaiHojoKamoku.Dispose()
        Me.m_CmmZaiKomonsakiBumonInfo.Dispose()
        Me.m_ZaiKbnNameInfo.Dispose()
        Me.m_ZaiKazeiKbn.Dispose()
        Me.m_ZaiKazeiKbnSettei.Dispose()
        Me.m_ZaiZeiritsu.Dispose()
        Me.m_ZaiKakuninMark.Dispose()
        Me.m_ZaiShiwakeDenpyo.Dispose()
        Me.m_ZaiYosoShikibetsu.Dispose()
        Me.m_ImportShiwakeDenpyoData.Dispose()
        ' Not Nothing Is X is true when X refers to an object, the same test as X IsNot Nothing;
        ' the check goes through the property getter, which returns the backing field.
        If Not Nothing Is ZaiHistoryMaster Then
            Me.ZaiHistoryMaster.Dispose()
        End If
        If Not Nothing Is CmmKomonsakiEarlyShohizeiInfo Then
            Me.CmmKomonsakiEarlyShohizeiInfo.Dispose()
        End If
        If Not Nothing Is ShiwakeImportExportSeikyuData Then
            Me.ShiwakeImportExportSeikyuData.Dispose()
        End If
        If Not Nothing Is ZaiFusen Then
            ' Called through the property without Me, which resolves to the same instance member.
            ZaiFusen.Dispose()
        End If
    End Sub

End Class
