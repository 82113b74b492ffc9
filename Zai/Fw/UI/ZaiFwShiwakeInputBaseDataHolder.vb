' Holds the master data, guide controls and flags that the journal-entry screens share, and relays
' change notifications from other users. Nearly every property only stores and returns its field.
' The constructor keeps the user context and the saved screen expansion. For a multi-user main or
' sub input user, it also subscribes to two notification channels. QueryNotificationEvent writes
' incoming changes into OtherUserUpdateData or raises events, and GetsujiSelecterUpdate refreshes
' which month slots other users hold. Dispose sends an empty month list through the gateway and
' then disconnects, so it must be called to end the subscription.
Option Explicit On

Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.FwkConst

''' <summary>
''' 汎用マスタデータ保有クラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwShiwakeInputBaseDataHolder
    Inherits Framework.UI.DataHolder
    Implements IDisposable

#Region "プライベート変数"

    ''' <summary>
    ''' Set at the end of Dispose(Boolean) so that the cleanup runs at most once, even if Dispose is
    ''' called again.
    ''' </summary>
    Private disposedValue As Boolean
    ''' <summary>
    ''' Typed as Object, so any holder can be stored here; callers must cast it back to the type
    ''' they put in.
    ''' </summary>
    Private m_DataHolder As Object 'データホルダー
    Private m_TannitsuInfoDs As CZaiTannitsuInfoData    'コンボボックス用データ格納用
    Private m_CmmKomonsakiInfo As CmmKomonsakiInfoData
    Private _CmmKomonsakiEarlyShohizeiInfo As CmmKomonsakiEarlyShohizeiInfoData
    Private m_BasicInfo As ZaiBasicInfoData 'ログイン時、５つの補助科目テーブル
    Private m_KanjoKamoku As ZaiKanjoKamokuData 'ログイン時、立替金を除く科目テーブル
    Private m_HojoKamoku As ZaiHojoKamokuData   '科目からの補助科目テーブル
    Private m_KomonsakiBumonInfo As CmmZaiKomonsakiBumonInfoData '工事部門情報

    Private m_KazeiKbn As ZaiKazeiKbnData '課税区分テーブル
    Private m_KazeiKbnSettei As ZaiKazeiKbnSetteiData '課税区分設定の内容によって組み合わせられた連番
    Private m_Zeiritsu As ZaiZeiritsuData
    Private _InvoiceTokureiInfoData As ZaiInvoiceTokureiInfoData  'インボイス用（取引発生日、取引先ID、取引先名 をKeyに原則対応する特例情報）（B）
    Private m_InputKbnName As ZaiKbnNameInfoData '入力区分に関するデータグラフの名前テーブル
    Private _FusenColorName As ZaiKbnNameInfoData '付箋色に関する名前テーブル
    Private m_InputSetteiData As ZaiInputSetteiData
    Private m_ShiwakeKakuteiTsukiData As ZaiShiwakeKakuteiTsukiData  '仕訳確定月セレクタ用データ
    Private m_YosoShikibetsu As ZaiYosoShikibetsuData
    Private m_YosoShikibetsuShohizeiKbn As ZaiYosoShikibetsuData
    Private m_MenuBarData As ZaiMenuBarControlData 'メニューバー
    Private m_SystemKbn As FwkConst.ZaiSystemKbn  'システム区分
    Private m_TekiyoRenso As ZaiTekiyoRensoData   '摘要連想一覧
    Private m_TekiyoCode As ZaiTekiyoCodeData     '摘要コード一覧
    Private m_TekiyoKey As ZaiTekiyoKeyData       '摘要キー一覧
    Private m_TekiyoKeyMeisai As ZaiTekiyoKeyMeisaiData       '摘要キー一覧
    Private m_ShiwakeJisho As ZaiShiwakeJishoData '仕訳辞書
    Private m_ShiwakeJishoMeisai As VZaiShiwakeJishoMeisaiData  '仕訳辞書明細
    Private m_KakuninMarkData As ZaiKakuninMarkData  '仕訳（伝票）画面確認マーク
    Private m_ZandakaPopupData As ZaiZandakaPopupData
    Private m_TorihikisakiData As CmmTorihikisakiData
    Private m_TorihikisakiUseStatusData As ZaiTorihikisakiUseStatusInfoData
    Private m_TodayInvoiceInfoData As ZaiTodayInvoiceInfoData '適格請求書発行事業者に関する情報
    Private _YosoKbnUriage As List(Of String)    '売上消費税計算区分リスト
    Private _YosoKbnShire As List(Of String)    '仕入消費税計算区分リスト
    ''' <summary>
    ''' Created empty when the holder is built, so the getter returns a usable dictionary before
    ''' anything is assigned; a caller can still replace it, including with Nothing.
    ''' </summary>
    Private _TorihikisakiUseCountData As New Dictionary(Of String, Integer)
    Private _ShiwakeDenpyoExtension As ZaiShiwakeDenpyoExtensionData  '仕訳（伝票）拡張情報
    Private _BasicCheckControlData As ZaiBasicCheckControlData
    Private _GokeiKamokuData As ZaiGokeiKamokuData

    ''' <summary>
    ''' These four IDs stay 0 until a caller assigns them through their properties; nothing in this
    ''' class reads or computes them.
    ''' </summary>
    Private m_ShokutiKamokuNaibuID As Integer = 0   '諸口科目内部ID
    Private m_FukugoKamokuNaibuID As Integer = 0   '複合科目内部ID
    Private m_KariukeShohizeiNaibuID As Integer = 0 '借受消費税科目内部ID
    Private m_KaribaraiShohizeiNaibuID As Integer = 0   '借払消費税科目内部ID
    ''' <summary>
    ''' -1 until the holder is made (New takes the saved expansion).
    ''' </summary>
    Private m_FormExpansionType As Integer = -1  '画面種別（0....摘要入力画面1以上...伝票入力）
    ''' <summary>
    ''' Nothing until a caller assigns an array through OptionLicense.
    ''' </summary>
    Private m_OptionLicense() As Integer  'オプションライセンス
    Private m_KamokuGuideControl As ZaiFwImplantGuideKamoku             '科目ガイド
    Private m_HojoGuideControl As ZaiFwImplantGuideHojoKamoku           '補助科目ガイド
    Private m_BumonGuideControl As ZaiFwImplantGuideBumon               '部門ガイド
    Private m_ShohizeiGuideControl As ZaiFwImplantGuideShohizei         '消費税ガイド
    Private m_RensoTekiyoGuideControl As ZaiFwImplantGuideRensoTekiyo   '摘要連想一覧ガイド
    Private m_KeyTekiyoGuideControl As ZaiFwImplantGuideKeyTekiyo       'キー摘要ガイド(ダイヤログ)
    Private m_CodeTekiyoGuideControl As ZaiFwImplantGuideCodeTekiyo     'コード摘要ガイド
    Private m_TorihikisakiTekiyoGuideControl As ZaiFwImplantGuideTorihikisaki
    Private m_TannitsuJishoGuideControl As ZaiFwImplantGuideTannitsuJisho '単一仕訳辞書マスタガイド
    Private m_FurikaeJishoGuideControl As ZaiFwImplantGuideFurikaeJisho
    ''' <summary>
    ''' Declared WithEvents, so assigning a new guide through ShiwakeStackerGuideControl moves the
    ''' Handles binding to the new instance and detaches the old one.
    ''' </summary>
    Private WithEvents m_ShiwakeStackerGuideControl As ZaiFwImplantGuideShiwakeStacker       '仕訳スタッカーガイド

    Private m_ShiwakeColor As String = String.Empty  '仕訳辞書ガイドから選択された仕訳色
    Private m_ColorSearchShijiData As ZaiFwColorSearchShijiDataHolder  '色検索ガイドデータ
    Private _MiseiKojiShisyutsukinNaibuID As Integer '未成工事支出金の内部ID
    Private _HojinkakuNameData As ZaiKbnNameInfoData '法人格用データ          
    Private _MainInputKbn As Boolean '主入力ユーザかどうか
    Private _SubInputKbn As Boolean '副入力ユーザかどうか

    ''' <summary>
    ''' Used later by GetsujiSelecterUpdate and by the gateway call in Dispose; Dispose sets it to
    ''' Nothing, so GetsujiSelecterUpdate cannot work after disposal.
    ''' </summary>
    Private m_UserContext As UserContextData
    ''' <summary>
    ''' Stays Nothing unless multi-user mode is on and the user is a main or sub input user; Dispose
    ''' uses this to decide whether there is a subscription to tear down.
    ''' </summary>
    Private QueryNotification As FwkQueryNotificationUtil

    ''' <summary>
    ''' Field initializers run before the constructor body, so the constructor can already set the
    ''' error flag on this instance when a connection fails.
    ''' </summary>
    Private _OtherUserUpdateData As New OtherUserUpdateInfo

    Private _JalnorexID As String   '【iAccountユーザー認証】iAccountユーザーのID
    Private _Password As String  '【iAccountユーザー認証】iAccountユーザーのパスワード
    Private _IsInvalidJalnorexID As String = String.Empty  '【iAccountユーザー認証】iAccount認証用メールアドレス
    Private _IsWebConnectFintech As Boolean = False '【Web-Connect Fintechログイン】WC履歴登録用フラグ

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' Order matters here: the color search holder, user context and expansion are set before the
    ''' notification setup, so they are in place even when that setup returns early.
    ''' </summary>
    Public Sub New(ByVal usercontext As UserContextData, ByVal colorSearchShijiData As ZaiFwColorSearchShijiData)
        Dim common As ZaiFwUIUtil.CommonControlData


        ' Wraps the passed color search data in a holder; the ColorSearchShijiData property
        ' exposes the holder, not the raw data.
        m_ColorSearchShijiData = New ZaiFwColorSearchShijiDataHolder(colorSearchShijiData)
        m_UserContext = usercontext
        ' the screens open in the expansion saved for the program (the function select compares its choice with it)
        m_FormExpansionType = Framework.UI.SizeChangeController.LoadFontSize()
        ' Reads the user's input role, which decides whether this instance subscribes to
        ' notifications at all.
        common = Zai.Fw.UI.ZaiFwUIUtil.CommonControl(usercontext)
        ' Single-user setups and users with neither role skip the subscription, so
        ' QueryNotification stays Nothing and no notification events arrive.
        If ZaiFwUIUtil.IsMultiUserEnable = True Then
            If common.isMainInput OrElse common.isSubInput Then
                QueryNotification = New FwkQueryNotificationUtil
                ' A True result from Connect is treated as failure. The error flag is set and the
                ' constructor returns without attaching the handler. QueryNotification is already
                ' assigned at this point, so Dispose will still disconnect it.
                If QueryNotification.Connect(usercontext, usercontext.Komonsaki.NaibuID, "Zai", 0, "ShiwakeInput") = True Then
                    OtherUserUpdateData.SetQueryNotificationError(True)
                    Return
                End If
                ' The second channel carries master changes. If this call returns True after the
                ' first succeeded, the constructor returns with QueryNotification assigned but no
                ' handler attached, so no notifications are handled.
                If QueryNotification.Connect(usercontext, usercontext.Komonsaki.NaibuID, "Zai", 0, "MasterChange") = True Then
                    OtherUserUpdateData.SetQueryNotificationError(True)
                    Return
                End If
                ' The handler is attached only after both Connect calls return False; it is
                ' removed again in Dispose before Disconnect.
                AddHandler QueryNotification.NotificationEvent, AddressOf QueryNotificationEvent
            End If
        End If

    End Sub

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' Any object can be stored here; no type check is made on either side.
    ''' </summary>
    Public Property DataHolder() As Object
        Get
            Return m_DataHolder
        End Get
        Set(ByVal value As Object)
            m_DataHolder = value
        End Set
    End Property
    Public Property TannitsuInfoDs() As CZaiTannitsuInfoData
        Get
            Return m_TannitsuInfoDs
        End Get
        Set(ByVal value As CZaiTannitsuInfoData)
            m_TannitsuInfoDs = value
        End Set
    End Property

    Public Property CmmKomonsakiInfo() As CmmKomonsakiInfoData
        Get
            Return m_CmmKomonsakiInfo
        End Get
        Set(ByVal value As CmmKomonsakiInfoData)
            m_CmmKomonsakiInfo = value
        End Set
    End Property

    Public Property CmmKomonsakiEarlyShohizeiInfo() As CmmKomonsakiEarlyShohizeiInfoData
        Get
            Return _CmmKomonsakiEarlyShohizeiInfo
        End Get
        Set(ByVal value As CmmKomonsakiEarlyShohizeiInfoData)
            _CmmKomonsakiEarlyShohizeiInfo = value
        End Set
    End Property

    Public Property BasicInfo() As ZaiBasicInfoData
        Get
            Return m_BasicInfo
        End Get
        Set(ByVal value As ZaiBasicInfoData)
            m_BasicInfo = value
        End Set
    End Property
    Public Property KanjoKamoku() As ZaiKanjoKamokuData
        Get
            Return m_KanjoKamoku
        End Get
        Set(ByVal value As ZaiKanjoKamokuData)
            m_KanjoKamoku = value
        End Set
    End Property
    Public Property HojoKamoku() As ZaiHojoKamokuData
        Get
            Return m_HojoKamoku
        End Get
        Set(ByVal value As ZaiHojoKamokuData)
            m_HojoKamoku = value
        End Set
    End Property
    Public Property KomonsakiBumonInfo() As CmmZaiKomonsakiBumonInfoData
        Get
            Return m_KomonsakiBumonInfo
        End Get
        Set(ByVal value As CmmZaiKomonsakiBumonInfoData)
            m_KomonsakiBumonInfo = value
        End Set
    End Property
    Public Property KazeiKbn() As ZaiKazeiKbnData
        Get
            Return m_KazeiKbn
        End Get
        Set(ByVal value As ZaiKazeiKbnData)
            m_KazeiKbn = value
        End Set
    End Property
    Public Property KazeiKbnSettei() As ZaiKazeiKbnSetteiData
        Get
            Return m_KazeiKbnSettei
        End Get
        Set(ByVal value As ZaiKazeiKbnSetteiData)
            m_KazeiKbnSettei = value
        End Set
    End Property
    Public Property Zeiritsu() As ZaiZeiritsuData
        Get
            Return m_Zeiritsu
        End Get
        Set(ByVal value As ZaiZeiritsuData)
            m_Zeiritsu = value
        End Set
    End Property

    Public Property InvoiceTokureiInfoData() As ZaiInvoiceTokureiInfoData
        Get
            Return _InvoiceTokureiInfoData
        End Get
        Set(ByVal value As ZaiInvoiceTokureiInfoData)

            _InvoiceTokureiInfoData = value
        End Set
    End Property
    Public Property InputKbnName() As ZaiKbnNameInfoData
        Get
            Return m_InputKbnName
        End Get
        Set(ByVal value As ZaiKbnNameInfoData)
            m_InputKbnName = value
        End Set
    End Property

    Public Property FusenColorName() As ZaiKbnNameInfoData
        Get
            Return _FusenColorName
        End Get
        Set(ByVal value As ZaiKbnNameInfoData)
            _FusenColorName = value
        End Set
    End Property

    Public Property InputSetteiData() As ZaiInputSetteiData
        Get
            Return m_InputSetteiData
        End Get
        Set(ByVal value As ZaiInputSetteiData)
            m_InputSetteiData = value
        End Set
    End Property
    Public Property ShiwakeKakuteiTsukiData() As ZaiShiwakeKakuteiTsukiData
        Get
            Return m_ShiwakeKakuteiTsukiData
        End Get
        Set(ByVal value As ZaiShiwakeKakuteiTsukiData)
            m_ShiwakeKakuteiTsukiData = value
        End Set
    End Property
    Public Property YosoShikibetsu() As ZaiYosoShikibetsuData
        Get
            Return m_YosoShikibetsu
        End Get
        Set(ByVal value As ZaiYosoShikibetsuData)
            m_YosoShikibetsu = value
        End Set
    End Property

    Public Property YosoShikibetsuShohizeiKbn() As ZaiYosoShikibetsuData
        Get
            Return m_YosoShikibetsuShohizeiKbn
        End Get
        Set(ByVal value As ZaiYosoShikibetsuData)
            m_YosoShikibetsuShohizeiKbn = value
        End Set
    End Property
    Public Property YosoKbnUriage() As List(Of String)
        Get
            Return _YosoKbnUriage
        End Get
        Set(ByVal value As List(Of String))
            _YosoKbnUriage = value
        End Set
    End Property
    Public Property YosoKbnShire() As List(Of String)
        Get
            Return _YosoKbnShire
        End Get
        Set(ByVal value As List(Of String))
            _YosoKbnShire = value
        End Set
    End Property

    Public Property MenuBarData() As ZaiMenuBarControlData
        Get
            Return m_MenuBarData
        End Get
        Set(ByVal value As ZaiMenuBarControlData)
            m_MenuBarData = value
        End Set
    End Property

    Public Property SystemKbn() As FwkConst.ZaiSystemKbn
        Get
            Return m_SystemKbn
        End Get
        Set(ByVal value As FwkConst.ZaiSystemKbn)
            m_SystemKbn = value
        End Set
    End Property

    Public Property TekiyoRenso() As ZaiTekiyoRensoData
        Get
            Return m_TekiyoRenso
        End Get
        Set(ByVal value As ZaiTekiyoRensoData)
            m_TekiyoRenso = value
        End Set
    End Property

    Public Property TekiyoCode() As ZaiTekiyoCodeData
        Get
            Return m_TekiyoCode
        End Get
        Set(ByVal value As ZaiTekiyoCodeData)
            m_TekiyoCode = value
        End Set
    End Property

    Public Property TekiyoKey() As ZaiTekiyoKeyData
        Get
            Return m_TekiyoKey
        End Get
        Set(ByVal value As ZaiTekiyoKeyData)
            m_TekiyoKey = value
        End Set
    End Property

    Public Property TekiyoKeyMeisai() As ZaiTekiyoKeyMeisaiData
        Get
            Return m_TekiyoKeyMeisai
        End Get
        Set(ByVal value As ZaiTekiyoKeyMeisaiData)
            m_TekiyoKeyMeisai = value
        End Set
    End Property

    Public Property TorihikisakiData() As CmmTorihikisakiData
        Get
            Return m_TorihikisakiData
        End Get
        Set(ByVal value As CmmTorihikisakiData)
            m_TorihikisakiData = value
        End Set
    End Property

    Public Property TorihikisakiUseStatusData() As ZaiTorihikisakiUseStatusInfoData
        Get
            Return m_TorihikisakiUseStatusData
        End Get
        Set(ByVal value As ZaiTorihikisakiUseStatusInfoData)
            m_TorihikisakiUseStatusData = value
        End Set
    End Property

    ''' <summary>
    ''' 適格請求書発行事業者に関する情報
    ''' </summary>
    Public Property TodayInvoiceInfoData() As ZaiTodayInvoiceInfoData
        Get
            Return m_TodayInvoiceInfoData
        End Get
        Set(ByVal value As ZaiTodayInvoiceInfoData)

            m_TodayInvoiceInfoData = value
        End Set
    End Property

    ''' <summary>
    ''' Replacing the dictionary swaps the whole instance; anything still holding the old reference
    ''' keeps the old counts.
    ''' </summary>
    Public Property TorihikisakiUseCountData() As Dictionary(Of String, Integer)
        Get
            Return _TorihikisakiUseCountData
        End Get
        Set(value As Dictionary(Of String, Integer))
            _TorihikisakiUseCountData = value
        End Set
    End Property

    Public Property ShiwakeJisho() As ZaiShiwakeJishoData
        Get
            Return m_ShiwakeJisho
        End Get
        Set(ByVal value As ZaiShiwakeJishoData)
            m_ShiwakeJisho = value
        End Set
    End Property

    Public Property ShiwakeJishoMeisai() As VZaiShiwakeJishoMeisaiData
        Get
            Return m_ShiwakeJishoMeisai
        End Get
        Set(ByVal value As VZaiShiwakeJishoMeisaiData)
            m_ShiwakeJishoMeisai = value
        End Set
    End Property
    Public Property KakuninMarkData() As ZaiKakuninMarkData
        Get
            Return m_KakuninMarkData
        End Get
        Set(ByVal value As ZaiKakuninMarkData)
            m_KakuninMarkData = value
        End Set
    End Property


    Public Property ZandakaPopupData() As ZaiZandakaPopupData
        Get
            Return m_ZandakaPopupData
        End Get
        Set(ByVal value As ZaiZandakaPopupData)
            m_ZandakaPopupData = value
        End Set
    End Property

    ''' <summary>
    ''' 仕訳（伝票）拡張情報
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ShiwakeDenpyoExtension() As ZaiShiwakeDenpyoExtensionData
        Get
            Return _ShiwakeDenpyoExtension
        End Get
        Set(value As ZaiShiwakeDenpyoExtensionData)
            _ShiwakeDenpyoExtension = value
        End Set
    End Property

    ''' <summary>
    ''' 基本チェックコントロールデータ
    ''' </summary>
    ''' <remarks></remarks>
    Public Property BasicCheckControlData() As ZaiBasicCheckControlData
        Get
            Return _BasicCheckControlData
        End Get
        Set(ByVal value As ZaiBasicCheckControlData)
            _BasicCheckControlData = value
        End Set
    End Property

    ''' <summary>
    ''' ・期首時の合計科目の設定情報
    ''' </summary>
    ''' <remarks></remarks>
    Public Property GokeiKamokuData() As ZaiGokeiKamokuData
        Get
            Return _GokeiKamokuData
        End Get
        Set(ByVal value As ZaiGokeiKamokuData)
            _GokeiKamokuData = value
        End Set
    End Property

    Public Property ShokutiKamokuNaibuID() As Integer
        Get
            Return m_ShokutiKamokuNaibuID
        End Get
        Set(ByVal value As Integer)
            m_ShokutiKamokuNaibuID = value
        End Set
    End Property
    Public Property FukugoKamokuNaibuID() As Integer
        Get
            Return m_FukugoKamokuNaibuID
        End Get
        Set(ByVal value As Integer)
            m_FukugoKamokuNaibuID = value
        End Set
    End Property

    Public Property KariukeShohizeiNaibuID() As Integer
        Get
            Return m_KariukeShohizeiNaibuID
        End Get
        Set(ByVal value As Integer)
            m_KariukeShohizeiNaibuID = value
        End Set
    End Property

    Public Property KaribaraiShohizeiNaibuID() As Integer
        Get
            Return m_KaribaraiShohizeiNaibuID
        End Get
        Set(ByVal value As Integer)
            m_KaribaraiShohizeiNaibuID = value

        End Set
    End Property

    Public Property MiseiKojiShisyutsukinNaibuID() As Integer
        Get
            Return _MiseiKojiShisyutsukinNaibuID
        End Get
        Set(value As Integer)
            _MiseiKojiShisyutsukinNaibuID = value
        End Set
    End Property
    ''' <summary>画面の拡大区分(FormExpansionType の値。0 は拡大なし)</summary>
    Public Enum EnumExpansionType
        NoExpansion = 0
    End Enum

    ''' <summary>
    ''' Holds whatever the constructor loaded or a caller later assigns; no range is enforced, so -1
    ''' or any other Integer is accepted.
    ''' </summary>
    Public Property FormExpansionType() As Integer
        Get
            Return m_FormExpansionType
        End Get
        Set(value As Integer)
            m_FormExpansionType = value
        End Set
    End Property
    Public Property OptionLicense() As Integer()
        Get
            Return m_OptionLicense
        End Get
        Set(value As Integer())
            m_OptionLicense = value
        End Set
    End Property
    ''' <summary>
    ''' EditorBrowsable Never only hides these guide properties from IntelliSense; they stay public
    ''' and callable from any code.
    ''' </summary>
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public Property KamokuGuideControl() As ZaiFwImplantGuideKamoku
        Get
            Return m_KamokuGuideControl
        End Get
        Set(ByVal value As ZaiFwImplantGuideKamoku)
            m_KamokuGuideControl = value
        End Set
    End Property
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public Property HojoGuideControl() As ZaiFwImplantGuideHojoKamoku
        Get
            Return m_HojoGuideControl
        End Get
        Set(ByVal value As ZaiFwImplantGuideHojoKamoku)
            m_HojoGuideControl = value
        End Set
    End Property
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public Property BumonGuideControl() As ZaiFwImplantGuideBumon
        Get
            Return m_BumonGuideControl
        End Get
        Set(ByVal value As ZaiFwImplantGuideBumon)
            m_BumonGuideControl = value
        End Set
    End Property
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public Property ShohizeiGuideControl() As ZaiFwImplantGuideShohizei
        Get
            Return m_ShohizeiGuideControl
        End Get
        Set(ByVal value As ZaiFwImplantGuideShohizei)
            m_ShohizeiGuideControl = value
        End Set
    End Property
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public Property RensoTekiyoGuideControl() As ZaiFwImplantGuideRensoTekiyo
        Get
            Return m_RensoTekiyoGuideControl
        End Get
        Set(ByVal value As ZaiFwImplantGuideRensoTekiyo)
            m_RensoTekiyoGuideControl = value
        End Set
    End Property
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public Property KeyTekiyoGuideControl() As ZaiFwImplantGuideKeyTekiyo
        Get
            Return m_KeyTekiyoGuideControl
        End Get
        Set(ByVal value As ZaiFwImplantGuideKeyTekiyo)
            m_KeyTekiyoGuideControl = value
        End Set
    End Property
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public Property CodeTekiyoGuideControl() As ZaiFwImplantGuideCodeTekiyo
        Get
            Return m_CodeTekiyoGuideControl
        End Get
        Set(ByVal value As ZaiFwImplantGuideCodeTekiyo)
            m_CodeTekiyoGuideControl = value
        End Set
    End Property
    ''' <summary>
    ''' The property name differs from its backing field m_TorihikisakiTekiyoGuideControl; both
    ''' refer to the same guide instance.
    ''' </summary>
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public Property TorihikisakiGuideControl() As ZaiFwImplantGuideTorihikisaki
        Get
            Return m_TorihikisakiTekiyoGuideControl
        End Get
        Set(ByVal value As ZaiFwImplantGuideTorihikisaki)
            m_TorihikisakiTekiyoGuideControl = value
        End Set
    End Property
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public Property TannitsuJishoGuideControl() As ZaiFwImplantGuideTannitsuJisho
        Get
            Return m_TannitsuJishoGuideControl
        End Get
        Set(ByVal value As ZaiFwImplantGuideTannitsuJisho)
            m_TannitsuJishoGuideControl = value
        End Set
    End Property
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public Property FurikaeJishoGuideControl() As ZaiFwImplantGuideFurikaeJisho
        Get
            Return m_FurikaeJishoGuideControl
        End Get
        Set(ByVal value As ZaiFwImplantGuideFurikaeJisho)
            m_FurikaeJishoGuideControl = value
        End Set
    End Property
    ''' <summary>
    ''' Because the backing field is WithEvents, this setter also re-targets
    ''' uclShiwakeStackerEditor_GuideStackerQuote to the new guide, and setting Nothing stops the
    ''' relay.
    ''' </summary>
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public Property ShiwakeStackerGuideControl() As ZaiFwImplantGuideShiwakeStacker
        Get
            Return m_ShiwakeStackerGuideControl
        End Get
        Set(ByVal value As ZaiFwImplantGuideShiwakeStacker)
            m_ShiwakeStackerGuideControl = value
        End Set
    End Property
    Public Property ShiwakeColor() As String
        Get
            Return m_ShiwakeColor
        End Get
        Set(ByVal value As String)
            m_ShiwakeColor = value
        End Set
    End Property
    Public Property ColorSearchShijiData() As ZaiFwColorSearchShijiDataHolder
        Get
            Return m_ColorSearchShijiData
        End Get
        Set(ByVal value As ZaiFwColorSearchShijiDataHolder)
            m_ColorSearchShijiData = value
        End Set
    End Property

    ''' <summary>
    ''' 法人格用データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HojinkakuNameData() As ZaiKbnNameInfoData
        Get
            Return _HojinkakuNameData
        End Get
        Set(ByVal Value As ZaiKbnNameInfoData)
            _HojinkakuNameData = Value
        End Set
    End Property

    ''' <summary>
    ''' 主入力区分
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property MainInputKbn() As Boolean
        Get
            Return _MainInputKbn
        End Get
        Set(ByVal Value As Boolean)
            _MainInputKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 副入力区分
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property SubInputKbn() As Boolean
        Get
            Return _SubInputKbn
        End Get
        Set(ByVal Value As Boolean)
            _SubInputKbn = Value
        End Set
    End Property

#End Region

#Region "Webコネクト"
    ''' <summary>
    ''' Tracks what other users have changed or occupy. QueryNotificationEvent and
    ''' GetsujiSelecterUpdate fill it, and the screens read it. Month slots are numbered 1 to 16
    ''' from the caller's side and stored at 0 to 15.
    ''' </summary>
    Public Class OtherUserUpdateInfo
        Private m_UsedOtherUser As List(Of Boolean)
        Private m_UsedOtherUserID As List(Of String)
        Private m_IsQueryNotificationError As Boolean = False
        ''' <summary>
        ''' Starts with all flags False, empty change lists and sixteen unoccupied month slots, so
        ''' the indexers work before the first GetsujiSelecterUpdate.
        ''' </summary>
        Public Sub New()
            Dim ii As Integer

            IsOtherUserShiwakeUpdate = False
            IsOtherUserShiwakeExtensionUpdate = False
            IsOtherUserShiwakeReplaceTsukisu = New List(Of Integer)
            OtherUserMasterUpdate = New List(Of String)

            m_UsedOtherUser = New List(Of Boolean)
            m_UsedOtherUserID = New List(Of String)
            ' Fills exactly sixteen entries in each list; the indexers below depend on this count,
            ' and nothing adds or removes entries later.
            For ii = 0 To 15
                m_UsedOtherUser.Add(False)
                m_UsedOtherUserID.Add(String.Empty)
            Next
        End Sub

        Public Property IsOtherUserShiwakeUpdate As Boolean

        Public Property IsOtherUserShiwakeExtensionUpdate As Boolean
        Public Property IsOtherUserShiwakeReplaceTsukisu As List(Of Integer)
        Public Property OtherUserMasterUpdate As List(Of String)
        Public Property GetsujiSelecterData As ZaiGetsujiSelecterInfoData
        ''' <summary>
        ''' Default property, so code can write OtherUserUpdateData(5) to mean slot 5. Slot tsukisu
        ''' maps to list index tsukisu - 1, so 1 reads index 0 and 16 reads index 15. A value of 0
        ''' or 17 is outside the list and the List indexer throws.
        ''' </summary>
        Default Public Property UsedOtherUser(tsukisu As Integer) As Boolean
            Get
                Return m_UsedOtherUser(tsukisu - 1)
            End Get
            Set(ByVal value As Boolean)

                m_UsedOtherUser(tsukisu - 1) = value
            End Set
        End Property
        ''' <summary>
        ''' Uses the same 1-to-16 mapping as UsedOtherUser. It holds the other user's ID for an
        ''' occupied slot and an empty string for a free one.
        ''' </summary>
        Public Property UsedOtherUserID(tsukisu As Integer) As String
            Get
                Return m_UsedOtherUserID(tsukisu - 1)
            End Get
            Set(ByVal value As String)
                m_UsedOtherUserID(tsukisu - 1) = value
            End Set
        End Property

        ''' <summary>
        ''' Read-only to callers; only SetQueryNotificationError changes it, and in this file only
        ''' the constructor calls that, after a failed Connect.
        ''' </summary>
        Public ReadOnly Property IsQueryNotificationError As Boolean
            Get

                Return m_IsQueryNotificationError
            End Get
        End Property
        ''' <summary>
        ''' Public but hidden from IntelliSense; it is the only way to change the error flag from
        ''' outside this class.
        ''' </summary>
        <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
        Public Sub SetQueryNotificationError(value As Boolean)
            m_IsQueryNotificationError = value

        End Sub

    End Class

    ''' <summary>
    ''' UpdateGetsujiSelectorOccupyState fires after every month-slot refresh,
    ''' OtherUserShiwakeInsert passes through another user's insert with its sort number and date
    ''' range, and KakuteitsukiChange signals a confirmed-month change.
    ''' </summary>
    Public Event UpdateGetsujiSelectorOccupyState()
    Public Event OtherUserShiwakeInsert(InputSortNumber As Integer, FromDate As Date, ToDate As Date)
    Public Event KakuteitsukiChange()
    ''' <summary>
    ''' Handles notifications on the two subscribed channels. ShiwakeInput messages trigger a
    ''' refresh or an event. MasterChange messages either set flags on OtherUserUpdateData or raise
    ''' KakuteitsukiChange. Identifiers or first parameters not listed below are ignored, except
    ''' unlisted MasterChange values, which are recorded as master names.
    ''' </summary>
    Private Sub QueryNotificationEvent(ByVal sender As Object, ByVal e As QueryNotificationEventArgs)
        Dim param As String()

        ' A GetsujiSelecter message does not carry the slot data itself; GetsujiSelecterUpdate
        ' fetches it fresh from the gateway.
        If e.Identifier = "ShiwakeInput" Then
            Select Case e.Paramater1
                Case "GetsujiSelecter"
                    GetsujiSelecterUpdate()
                Case "Insert"
                    ' Paramater3 must contain at least two tab-separated parts, each readable by
                    ' CDate; fewer parts throw IndexOutOfRangeException, and Paramater2 must
                    ' convert to Integer for the sort number.
                    param = e.Paramater3.Split(vbTab)
                    RaiseEvent OtherUserShiwakeInsert(CType(e.Paramater2, Integer), CDate(param(0)), CDate(param(1)))
            End Select
        ElseIf e.Identifier = "MasterChange" Then
            '他ユーザーのマスタ登録った
            Select Case e.Paramater1
                ' Any journal change sets IsOtherUserShiwakeUpdate, whatever Paramater2 is;
                ' Extension and Replace additionally record their own detail.
                Case ZaiFwConst.UpdateMaster.仕訳.ToString()
                    '仕訳関連の変更があった
                    OtherUserUpdateData.IsOtherUserShiwakeUpdate = True
                    Select Case e.Paramater2
                        Case "Extension"
                            OtherUserUpdateData.IsOtherUserShiwakeExtensionUpdate = True
                        Case "Replace"
                            ' Paramater3 is a comma-separated list of month numbers, added without
                            ' duplicates. For example, "3,4,3" leaves the list holding 3 and 4
                            ' once each, and a later "4,5" adds only 5. A non-numeric entry makes
                            ' CType throw.
                            For Each tsukisu As String In e.Paramater3.Split(","c)
                                If OtherUserUpdateData.IsOtherUserShiwakeReplaceTsukisu.Contains(CType(tsukisu, Integer)) = False Then
                                    OtherUserUpdateData.IsOtherUserShiwakeReplaceTsukisu.Add(CType(tsukisu, Integer))
                                End If
                            Next
                    End Select
                ' The confirmed-month change is only raised as an event; no flag is stored on
                ' OtherUserUpdateData for it.
                Case ZaiFwConst.UpdateMaster.確定.ToString()
                    RaiseEvent KakuteitsukiChange()
                ' Any other master name is remembered once, so repeated notifications for the same
                ' master leave a single entry. Within this class the flags and lists are only ever
                ' set or extended, never cleared.
                Case Else
                    If OtherUserUpdateData.OtherUserMasterUpdate.Contains(e.Paramater1) = False Then
                        OtherUserUpdateData.OtherUserMasterUpdate.Add(e.Paramater1)
                    End If
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the sixteen occupancy slots from fresh gateway data and then raises
    ''' UpdateGetsujiSelectorOccupyState. It relies on m_UserContext, so it only works before
    ''' Dispose.
    ''' </summary>
    Public Sub GetsujiSelecterUpdate()
        Dim ii As Integer
        Dim dr As ZaiGetsujiSelecterInfoData.T_ZaiGetsujiSelecterInfoRow

        ' The fetched data replaces GetsujiSelecterData entirely, so screens reading it after the
        ' event see the same snapshot the slots were built from.
        OtherUserUpdateData.GetsujiSelecterData = (New ServiceGateway.ZaiFwCommonLogicGW).GetGetsujiSelecterData(m_UserContext)

        For ii = 1 To 16
            ' Looks up the row for this month count; if several rows share a Tsukisu, only the
            ' first is considered.
            dr = OtherUserUpdateData.GetsujiSelecterData.T_ZaiGetsujiSelecterInfo.FirstOrDefault(Function(x) x.Tsukisu = ii)
            ' A month with no row, or one held by the current user, counts as free. For example,
            ' if month 5's row has UserID "B" and the current user is "A", slot 5 becomes True
            ' with ID "B". If the row's UserID is "A", slot 5 is False with an empty ID.
            If dr Is Nothing OrElse dr.UserID = m_UserContext.User.UserID Then
                '他ユーザーは使ってないよ
                OtherUserUpdateData.UsedOtherUser(ii) = False
                OtherUserUpdateData.UsedOtherUserID(ii) = String.Empty
            Else
                OtherUserUpdateData.UsedOtherUser(ii) = True
                OtherUserUpdateData.UsedOtherUserID(ii) = dr.UserID
            End If
        Next

        ' Raised once after all sixteen slots are rewritten, so listeners never see a half-updated
        ' set.
        RaiseEvent UpdateGetsujiSelectorOccupyState()
    End Sub

    ''' <summary>
    ''' Re-raises the stacker guide's selected indexes as this holder's own GuideShiwakeStackerQuote
    ''' event, so screens can listen here instead of on the guide control.
    ''' </summary>
    Private Sub uclShiwakeStackerEditor_GuideStackerQuote(selects As System.Collections.Generic.List(Of Integer)) Handles m_ShiwakeStackerGuideControl.GuideShiwakeStackerQuote

        RaiseEvent GuideShiwakeStackerQuote(selects)
    End Sub
    Public Event GuideShiwakeStackerQuote(selects As System.Collections.Generic.List(Of Integer))

#End Region
    ''' <summary>
    ''' Webコネクトでの更新情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property OtherUserUpdateData() As OtherUserUpdateInfo
        Get
            Return _OtherUserUpdateData
        End Get
        Set(value As OtherUserUpdateInfo)
            ' Replacing the tracker discards its flags, lists and month slots; from then on, the
            ' notification handler and GetsujiSelecterUpdate write into the new instance.
            _OtherUserUpdateData = value
        End Set
    End Property

    ''' <summary>
    ''' iAccountユーザーのID
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)>
    Public Property JalnorexID() As String
        Get
            Return _JalnorexID
        End Get
        Set(value As String)
            _JalnorexID = value
        End Set
    End Property

    ''' <summary>
    ''' iAccountユーザーのパスワード
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)>
    Public Property Password() As String
        Get
            Return _Password
        End Get
        Set(value As String)
            _Password = value
        End Set
    End Property

    ''' <summary>
    ''' iAccount認証用メールアドレス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)>
    Public Property IsInvalidJalnorexID() As String
        Get
            Return _IsInvalidJalnorexID
        End Get
        Set(value As String)
            _IsInvalidJalnorexID = value
        End Set
    End Property
#Region "Webconnect認証用に追加"
    ''' <summary>
    ''' Web-Connect Fintechログイン用のフラグ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)>
    Public Property IsWebConnectFintech() As Boolean
        Get
            Return _IsWebConnectFintech
        End Get
        Set(value As Boolean)
            _IsWebConnectFintech = value
        End Set
    End Property
#End Region

#Region "IDisposable Support"
    ''' <summary>
    ''' Standard dispose pattern. Managed cleanup runs only when disposing is True, and
    ''' disposedValue is set either way, so a later call does nothing.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                ' Only instances that created a notification object do the gateway call and
                ' disconnect. This includes one whose Connect reported failure, because the object
                ' was assigned before Connect was called.
                If QueryNotification IsNot Nothing Then
                    Dim svc As New ServiceGateway.ZaiFwCommonLogicGW
                    Dim list As New List(Of Integer)
                    ' Passes an empty month list for this user context to the gateway. It must
                    ' come before m_UserContext is set to Nothing below, since the call uses it.
                    Call svc.UpdateGetsujiSelecterData(m_UserContext, list)

                    ' The handler is removed before Disconnect so that QueryNotificationEvent is
                    ' not called during or after teardown. RemoveHandler does nothing if the
                    ' handler was never attached.
                    RemoveHandler QueryNotification.NotificationEvent, AddressOf QueryNotificationEvent
                    QueryNotification.Disconnect()
                    QueryNotification = Nothing
                End If
                ' Cleared last, after the gateway call that still needed it; later calls that use
                ' the context, such as GetsujiSelecterUpdate, will fail.
                m_UserContext = Nothing

            End If

        End If
        ' Set outside the disposing branch, so a call with disposing False also marks the instance
        ' as disposed.
        Me.disposedValue = True
    End Sub

    ' このコードは、破棄可能なパターンを正しく実装できるように Visual Basic によって追加されました。
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(disposing As Boolean) に記述します。
        Dispose(True)
        ' Managed cleanup has already run in Dispose(True), so the finalizer is not needed for
        ' this instance.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
