''' <summary>
''' 自動棚卸計算ロジック関数間連携用データクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiSwJidoTanaoroshiKeisanLogicData
    Inherits Framework.Data.ResultData

#Region "メンバー変数"

    ''' <summary>
    ''' Every field in this class starts as Nothing, except the two Integer IDs, which start at 0.
    ''' None is filled here, so each logic function may read only what an earlier one has assigned.
    ''' </summary>
    Private _ZaiBasicInfo As Fw.Data.ZaiBasicInfoData
    ''' <summary>
    ''' This is the only field type written without an Fw or Fw2 prefix, so it resolves through the
    ''' enclosing namespace or project-level imports.
    ''' </summary>
    Private _ShohinUriageKamoku As CZaiShohinUriageKamokuData
    Private _TsukisuTable As Fw.Data.CZaiTsukisuData
    ''' <summary>
    ''' Account balances and total-account balances come from Fw2 while account definitions come
    ''' from Fw; the two balance sets are held separately.
    ''' </summary>
    Private _KamokuZandaka As Fw2.Data.CZaiKamokuZandakaData
    Private _GokeiKamokuZandaka As Fw2.Data.CZaiGokeiKamokuZandakaData
    ''' <summary>
    ''' This and the six fields after it share the ZaiKanjoKamokuData type, so the compiler cannot
    ''' catch one account's data stored in another's slot; only the property name tells them apart.
    ''' </summary>
    Private _RangeShiiredakaKanjoKamoku As Fw.Data.ZaiKanjoKamokuData
    Private _ShohinKanjoKamoku As Fw.Data.ZaiKanjoKamokuData
    Private _ShohinKishuTanaoroshidakaKanjoKamoku As Fw.Data.ZaiKanjoKamokuData
    Private _ShohinKimatsuTanaoroshidakaKanjoKamoku As Fw.Data.ZaiKanjoKamokuData
    Private _TakanjoFurikaedakaKanjoKamoku As Fw.Data.ZaiKanjoKamokuData
    Private _TanaoroshiShisanGenmosonKanjoKamoku As Fw.Data.ZaiKanjoKamokuData
    Private _TanaoroshiShisanHyokasonKanjoKamoku As Fw.Data.ZaiKanjoKamokuData
    ''' <summary>
    ''' These five fields share ZaiGokeiKamokuData in the same way, one per total account.
    ''' </summary>
    Private _JunUriageGokeiKamoku As Fw.Data.ZaiGokeiKamokuData
    Private _TokiSeizoGenkaGokeiKamoku As Fw.Data.ZaiGokeiKamokuData
    Private _HankanhiGokeiKamoku As Fw.Data.ZaiGokeiKamokuData
    Private _EigyogaiSonnekiGokeiKamoku As Fw.Data.ZaiGokeiKamokuData
    Private _TokubetsuSonnekiGokeiKamoku As Fw.Data.ZaiGokeiKamokuData
    Private _KomonsakiInfo As Fw.Data.CmmKomonsakiInfoData
    ''' <summary>
    ''' The tax category, its settings and the tax rates are three data objects assigned
    ''' independently, and nothing here links them.
    ''' </summary>
    Private _KazeiKbn As Fw.Data.ZaiKazeiKbnData
    Private _KazeiKbnSettei As Fw.Data.ZaiKazeiKbnSetteiData
    Private _Zeiritsu As Fw.Data.ZaiZeiritsuData
    ''' <summary>
    ''' Same type as GesshoShiwakeDenpyo and GetsumatsuShiwakeDenpyo in
    ''' ZaiSwJidoTanaoroshiKeisanData, but held as separate references; nothing copies between the
    ''' two classes.
    ''' </summary>
    Private _GesshoShiwakeDenpyoZenTsuki As Fw.Data.VZaiShiwakeDenpyoData
    Private _GetsumatsuShiwakeDenpyoZenTsuki As Fw.Data.VZaiShiwakeDenpyoData
    ''' <summary>
    ''' Shares its type with ZandakaPopup in ZaiSwJidoTanaoroshiKeisanData; the two properties refer
    ''' to one object only when a caller assigns the same reference to both.
    ''' </summary>
    Private _ZandakaPopup As Fw.Data.CZaiZandakaPopupData
    ''' <summary>
    ''' A default of 0 cannot be told apart from an assigned ID of 0.
    ''' </summary>
    Private _KariukeShohizeiNaibuID As Integer
    Private _KaribaraiShohizeiNaibuID As Integer
    Private _ShiwakeKingakuInput As Fw.Data.ZaiFwShiwakeKingakuInputControlData
    Private _KomonsakiEarlyShohizeiInfo As Fw.Data.CmmKomonsakiEarlyShohizeiInfoData
    ''' <summary>
    ''' A general account slot, separate from the seven named account fields above. Its type is the
    ''' same, so which account it holds depends only on the caller.
    ''' </summary>
    Private _KanjoKamokuData As Fw.Data.ZaiKanjoKamokuData
    Private _YosoShikibetsuData As Fw.Data.ZaiYosoShikibetsuData

#End Region

#Region " プロパティ "

    ''' <summary>
    ''' Plain get/set; every property in this class stores and returns its field with no checks.
    ''' </summary>
    Public Property ZaiBasicInfo() As Fw.Data.ZaiBasicInfoData
        Get
            Return _ZaiBasicInfo
        End Get
        Set(ByVal value As Fw.Data.ZaiBasicInfoData)
            _ZaiBasicInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Returns Nothing until assigned; the sales account data is not loaded on first read.
    ''' </summary>
    Public Property ShohinUriageKamoku() As CZaiShohinUriageKamokuData
        Get
            Return _ShohinUriageKamoku
        End Get
        Set(ByVal value As CZaiShohinUriageKamokuData)
            _ShohinUriageKamoku = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given; nothing here derives it from ZaiBasicInfo.
    ''' </summary>
    Public Property TsukisuTable() As Fw.Data.CZaiTsukisuData
        Get
            Return _TsukisuTable
        End Get
        Set(ByVal value As Fw.Data.CZaiTsukisuData)
            _TsukisuTable = value
        End Set
    End Property

    Public Property KamokuZandaka() As Fw2.Data.CZaiKamokuZandakaData
        Get
            Return _KamokuZandaka
        End Get
        Set(ByVal value As Fw2.Data.CZaiKamokuZandakaData)
            _KamokuZandaka = value
        End Set
    End Property
    ''' <summary>
    ''' Held apart from KamokuZandaka, so updating one balance set never refreshes the other.
    ''' </summary>
    Public Property GokeiKamokuZandaka() As Fw2.Data.CZaiGokeiKamokuZandakaData
        Get
            Return _GokeiKamokuZandaka
        End Get
        Set(ByVal value As Fw2.Data.CZaiGokeiKamokuZandakaData)
            _GokeiKamokuZandaka = value
        End Set
    End Property
    Public Property RangeShiiredakaKanjoKamoku() As Fw.Data.ZaiKanjoKamokuData
        Get
            Return _RangeShiiredakaKanjoKamoku
        End Get
        Set(ByVal value As Fw.Data.ZaiKanjoKamokuData)
            _RangeShiiredakaKanjoKamoku = value
        End Set
    End Property
    ''' <summary>
    ''' The product account and the opening and closing inventory accounts are assigned one by one;
    ''' reading any of them before its assignment gives Nothing.
    ''' </summary>
    Public Property ShohinKanjoKamoku() As Fw.Data.ZaiKanjoKamokuData
        Get
            Return _ShohinKanjoKamoku
        End Get
        Set(ByVal value As Fw.Data.ZaiKanjoKamokuData)
            _ShohinKanjoKamoku = value
        End Set
    End Property
    Public Property ShohinKishuTanaoroshidakaKanjoKamoku() As Fw.Data.ZaiKanjoKamokuData
        Get
            Return _ShohinKishuTanaoroshidakaKanjoKamoku
        End Get
        Set(ByVal value As Fw.Data.ZaiKanjoKamokuData)
            _ShohinKishuTanaoroshidakaKanjoKamoku = value
        End Set
    End Property
    Public Property ShohinKimatsuTanaoroshidakaKanjoKamoku() As Fw.Data.ZaiKanjoKamokuData
        Get
            Return _ShohinKimatsuTanaoroshidakaKanjoKamoku
        End Get
        Set(ByVal value As Fw.Data.ZaiKanjoKamokuData)
            _ShohinKimatsuTanaoroshidakaKanjoKamoku = value
        End Set
    End Property
    Public Property TakanjoFurikaedakaKanjoKamoku() As Fw.Data.ZaiKanjoKamokuData
        Get
            Return _TakanjoFurikaedakaKanjoKamoku
        End Get
        Set(ByVal value As Fw.Data.ZaiKanjoKamokuData)
            _TakanjoFurikaedakaKanjoKamoku = value
        End Set
    End Property
    ''' <summary>
    ''' The shrinkage and valuation loss accounts are separate slots of the same type; storing one
    ''' does not fill the other.
    ''' </summary>
    Public Property TanaoroshiShisanGenmosonKanjoKamoku() As Fw.Data.ZaiKanjoKamokuData
        Get
            Return _TanaoroshiShisanGenmosonKanjoKamoku
        End Get
        Set(ByVal value As Fw.Data.ZaiKanjoKamokuData)
            _TanaoroshiShisanGenmosonKanjoKamoku = value
        End Set
    End Property
    Public Property TanaoroshiShisanHyokasonKanjoKamoku() As Fw.Data.ZaiKanjoKamokuData
        Get
            Return _TanaoroshiShisanHyokasonKanjoKamoku
        End Get
        Set(ByVal value As Fw.Data.ZaiKanjoKamokuData)
            _TanaoroshiShisanHyokasonKanjoKamoku = value
        End Set
    End Property
    ''' <summary>
    ''' Total-account properties mirror their fields with no lookup, so this holds only what was
    ''' last assigned.
    ''' </summary>
    Public Property JunUriageGokeiKamoku() As Fw.Data.ZaiGokeiKamokuData
        Get
            Return _JunUriageGokeiKamoku
        End Get
        Set(ByVal value As Fw.Data.ZaiGokeiKamokuData)
            _JunUriageGokeiKamoku = value
        End Set
    End Property
    Public Property TokiSeizoGenkaGokeiKamoku() As Fw.Data.ZaiGokeiKamokuData
        Get
            Return _TokiSeizoGenkaGokeiKamoku
        End Get
        Set(ByVal value As Fw.Data.ZaiGokeiKamokuData)
            _TokiSeizoGenkaGokeiKamoku = value
        End Set
    End Property
    Public Property HankanhiGokeiKamoku() As Fw.Data.ZaiGokeiKamokuData
        Get
            Return _HankanhiGokeiKamoku
        End Get
        Set(ByVal value As Fw.Data.ZaiGokeiKamokuData)
            _HankanhiGokeiKamoku = value
        End Set
    End Property
    Public Property EigyogaiSonnekiGokeiKamoku() As Fw.Data.ZaiGokeiKamokuData
        Get
            Return _EigyogaiSonnekiGokeiKamoku
        End Get
        Set(ByVal value As Fw.Data.ZaiGokeiKamokuData)
            _EigyogaiSonnekiGokeiKamoku = value
        End Set
    End Property
    Public Property TokubetsuSonnekiGokeiKamoku() As Fw.Data.ZaiGokeiKamokuData
        Get
            Return _TokubetsuSonnekiGokeiKamoku
        End Get
        Set(ByVal value As Fw.Data.ZaiGokeiKamokuData)
            _TokubetsuSonnekiGokeiKamoku = value
        End Set
    End Property
    ''' <summary>
    ''' Assigning a new object replaces the reference without disposing the previous one.
    ''' </summary>
    Public Property KomonsakiInfo() As Fw.Data.CmmKomonsakiInfoData
        Get
            Return _KomonsakiInfo
        End Get
        Set(ByVal value As Fw.Data.CmmKomonsakiInfoData)
            _KomonsakiInfo = value
        End Set
    End Property
    Public Property KomonsakiEarlyShohizeiInfo() As Fw.Data.CmmKomonsakiEarlyShohizeiInfoData
        Get
            Return _KomonsakiEarlyShohizeiInfo
        End Get
        Set(ByVal value As Fw.Data.CmmKomonsakiEarlyShohizeiInfoData)
            _KomonsakiEarlyShohizeiInfo = value
        End Set
    End Property
    Public Property KazeiKbn() As Fw.Data.ZaiKazeiKbnData
        Get
            Return _KazeiKbn
        End Get
        Set(ByVal value As Fw.Data.ZaiKazeiKbnData)
            _KazeiKbn = value
        End Set
    End Property
    ''' <summary>
    ''' Independent of KazeiKbn; replacing the category object does not change this settings object.
    ''' </summary>
    Public Property KazeiKbnSettei() As Fw.Data.ZaiKazeiKbnSetteiData
        Get
            Return _KazeiKbnSettei
        End Get
        Set(ByVal value As Fw.Data.ZaiKazeiKbnSetteiData)
            _KazeiKbnSettei = value
        End Set
    End Property
    ''' <summary>
    ''' Stores one data object; no rate is selected or computed here.
    ''' </summary>
    Public Property Zeiritsu() As Fw.Data.ZaiZeiritsuData
        Get
            Return _Zeiritsu
        End Get
        Set(ByVal value As Fw.Data.ZaiZeiritsuData)
            _Zeiritsu = value
        End Set
    End Property
    Public Property GesshoShiwakeDenpyoZenTsuki() As Fw.Data.VZaiShiwakeDenpyoData
        Get
            Return _GesshoShiwakeDenpyoZenTsuki
        End Get
        Set(ByVal value As Fw.Data.VZaiShiwakeDenpyoData)
            ' Assigning here leaves GetsumatsuShiwakeDenpyoZenTsuki untouched; the month-start and
            ' month-end previous data are set separately.
            _GesshoShiwakeDenpyoZenTsuki = value
        End Set
    End Property
    Public Property GetsumatsuShiwakeDenpyoZenTsuki() As Fw.Data.VZaiShiwakeDenpyoData
        Get
            Return _GetsumatsuShiwakeDenpyoZenTsuki
        End Get
        Set(ByVal value As Fw.Data.VZaiShiwakeDenpyoData)
            _GetsumatsuShiwakeDenpyoZenTsuki = value
        End Set
    End Property
    Public Property ZandakaPopup() As Fw.Data.CZaiZandakaPopupData
        Get
            Return _ZandakaPopup
        End Get
        Set(ByVal value As Fw.Data.CZaiZandakaPopupData)
            _ZandakaPopup = value
        End Set
    End Property
    ''' <summary>
    ''' The received and paid provisional tax IDs are separate Integers, and swapped assignments are
    ''' not detected.
    ''' </summary>
    Public Property KariukeShohizeiNaibuID() As Integer
        Get
            Return _KariukeShohizeiNaibuID
        End Get
        Set(ByVal value As Integer)
            _KariukeShohizeiNaibuID = value
        End Set
    End Property
    Public Property KaribaraiShohizeiNaibuID() As Integer
        Get
            Return _KaribaraiShohizeiNaibuID
        End Get
        Set(ByVal value As Integer)
            _KaribaraiShohizeiNaibuID = value
        End Set
    End Property
    Public Property ShiwakeKingakuInput() As Fw.Data.ZaiFwShiwakeKingakuInputControlData
        Get
            Return _ShiwakeKingakuInput
        End Get
        Set(ByVal value As Fw.Data.ZaiFwShiwakeKingakuInputControlData)
            _ShiwakeKingakuInput = value
        End Set
    End Property

    '' <Summary>勘定科目データ</Summary>
    Public Property KanjoKamokuData() As Fw.Data.ZaiKanjoKamokuData
        Get
            Return _KanjoKamokuData
        End Get
        Set(ByVal value As Fw.Data.ZaiKanjoKamokuData)
            _KanjoKamokuData = value
        End Set
    End Property

    '' <Summary>要素識別データ</Summary>
    Public Property YosoShikibetsuData() As Fw.Data.ZaiYosoShikibetsuData
        Get
            Return _YosoShikibetsuData
        End Get
        Set(ByVal value As Fw.Data.ZaiYosoShikibetsuData)
            _YosoShikibetsuData = value
        End Set
    End Property

#End Region

End Class
