' Holds the state and figures of an automatic inventory calculation for one processing month. It
' carries the month-start and month-end selectors, the journal data fetched for each, default and
' actual inventory amounts, how each amount arises and whether each side is shown, and a balance
' popup. It also holds the chain of profit figures from target sales to pre-tax profit, and the
' highest voucher number. Properties are plain get/set with no validation or computation, so the
' formulas in the remarks are applied by callers and the figures agree only if each is set after
' its inputs. Decimals default to 0, Strings and data objects to Nothing.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
''' <summary>
''' 自動棚卸計算データクラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.3.0")>
Public Class ZaiSwJidoTanaoroshiKeisanData
    Inherits Framework.Data.ResultData

#Region " メンバー変数 "

    ''' <summary>処理月:1~12</summary>
    Private _ShoriTsuki As Integer
    ''' <summary>月初:0~2</summary>
    Private _Gessho As String
    ''' <summary>月末:0~2</summary>
    Private _Gestumatsu As String
    ''' <summary>月初DB取得データ</summary>
    Private _GesshoShiwakeDenpyo As Fw.Data.VZaiShiwakeDenpyoData
    ''' <summary>月末DB取得データ</summary>
    Private _GetsumatsuShiwakeDenpyo As Fw.Data.VZaiShiwakeDenpyoData
    ''' <summary>デフォルト月初棚卸金額</summary>
    Private _DefaultGesshoTanaoroshiKingaku As Decimal
    ''' <summary>月初棚卸金額</summary>
    Private _GesshoTanaoroshiKingaku As Decimal
    ''' <summary>月末棚卸金額</summary>
    Private _GetsumatsuTanaoroshiKingaku As Decimal
    ''' <summary>月初発生区分:要素なし=画面使用する・S='S'(売上棚卸)=売上棚卸・K='K'(金額0)=金額0</summary>
    Private _GesshoHasseiKbn As String
    ''' <summary>月末発生区分:要素なし=画面使用する・S='S'(売上棚卸)=売上棚卸・K='K'(金額0)=金額0</summary>
    Private _GetsumatsuHasseiKbn As String
    ''' <summary>月初表示状態:0=表示・1=非表示</summary>
    Private _GesshoDispState As Integer
    ''' <summary>月末表示状態:0=表示・1=非表示</summary>
    Private _GetsumatsuDispState As Integer
    ''' <summary>残高ポップアップデータクラス</summary>
    Private _ZandakaPopup As Fw.Data.CZaiZandakaPopupData

    ''' <summary>対象売上</summary>
    ''' <remarks>
    ''' 期間集計売上高+仮受消費税+建設仮勘定増減額</remarks>
    Private _TaishoUriage As Decimal
    ''' <summary>原価率</summary>
    Private _GenkaHiritsu As Decimal
    ''' <summary>売上</summary>
    ''' <remarks>対象売上*原価率-仮払消費税-消費税期末納付額</remarks>
    Private _Uriage As Decimal
    ''' <summary>期首商品棚卸高</summary>
    Private _KishuShohinTanaoroshi As Decimal
    ''' <summary>仕入高</summary>
    Private _Shiiredaka As Decimal
    ''' <summary>期末商品棚卸高</summary>
    Private _KimatsuShohinTanaoroshi As Decimal
    ''' <summary>製造原価</summary>
    ''' <remarks>仕入高-仮払消費税-消費税期末納付額</remarks>
    Private _SeizoGenka As Decimal
    ''' <summary>棚卸資産減耗損{貸借}</summary>
    Private _TanaoroshiGenmoson As Decimal
    ''' <summary>売上総利益</summary>
    ''' <remarks>売上-製造原価-棚卸資産減耗損</remarks>
    Private _UriageSorieki As Decimal
    ''' <summary>販売管理費計</summary>
    Private _HanbaiKanrikei As Decimal
    ''' <summary>営業外損益</summary>
    Private _EigyogaiSonneki As Decimal
    ''' <summary>税引前利益</summary>
    ''' <remarks>売上総利益-販売管理費計+営業外損益</remarks>
    Private _ZeiritsumaeSoneki As Decimal

    ''' <summary>複式傳票の最大傳票番号</summary>
    ''' <remarks>振替伝票を管理するデータを作成するのに使用する</remarks>
    Private _MaxDenpyoNumber As Integer = 0

#End Region

#Region " プロパティ "

    ''' <summary>処理月:1~12</summary>
    Public Property ShoriTsuki() As Integer
        Get
            ' Any Integer is accepted, and the 1 to 12 range is not enforced; a new instance reads
            ' 0.
            Return _ShoriTsuki
        End Get
        Set(ByVal value As Integer)
            _ShoriTsuki = value
        End Set
    End Property
    ''' <summary>月初:0~2</summary>
    Public Property Gessho() As String
        Get
            ' Gessho and Gestumatsu are Strings while ShoriTsuki is an Integer, so their 0 to 2
            ' codes are held and compared as text.
            Return _Gessho
        End Get
        Set(ByVal value As String)
            _Gessho = value
        End Set
    End Property
    ''' <summary>月末:0~2</summary>
    Public Property Gestumatsu() As String
        Get
            Return _Gestumatsu
        End Get
        Set(ByVal value As String)
            _Gestumatsu = value
        End Set
    End Property
    ''' <summary>月初DB取得データ</summary>
    Public Property GesshoShiwakeDenpyo() As Fw.Data.VZaiShiwakeDenpyoData
        Get
            ' The month-start and month-end journal data are separate references, and both start
            ' as Nothing.
            Return _GesshoShiwakeDenpyo
        End Get
        Set(ByVal value As Fw.Data.VZaiShiwakeDenpyoData)
            _GesshoShiwakeDenpyo = value
        End Set
    End Property
    ''' <summary>月末DB取得データ</summary>
    Public Property GetsumatsuShiwakeDenpyo() As Fw.Data.VZaiShiwakeDenpyoData
        Get
            Return _GetsumatsuShiwakeDenpyo
        End Get
        Set(ByVal value As Fw.Data.VZaiShiwakeDenpyoData)
            _GetsumatsuShiwakeDenpyo = value
        End Set
    End Property
    ''' <summary>デフォルト月初棚卸金額</summary>
    Public Property DefaultGesshoTanaoroshiKingaku() As Decimal
        Get
            ' This default is a separate field, so it keeps its value after
            ' GesshoTanaoroshiKingaku is changed.
            Return _DefaultGesshoTanaoroshiKingaku
        End Get
        Set(ByVal value As Decimal)
            _DefaultGesshoTanaoroshiKingaku = value
        End Set
    End Property
    ''' <summary>月初棚卸金額</summary>
    Public Property GesshoTanaoroshiKingaku() As Decimal
        Get
            Return _GesshoTanaoroshiKingaku
        End Get
        Set(ByVal value As Decimal)
            _GesshoTanaoroshiKingaku = value
        End Set
    End Property
    ''' <summary>月末棚卸金額</summary>
    Public Property GetsumatsuTanaoroshiKingaku() As Decimal
        Get
            Return _GetsumatsuTanaoroshiKingaku
        End Get
        Set(ByVal value As Decimal)
            _GetsumatsuTanaoroshiKingaku = value
        End Set
    End Property
    ''' <summary>月初発生区分:要素なし=画面使用する・S='S'(売上棚卸)=売上棚卸・K='K'(金額0)=金額0</summary>
    Public Property GesshoHasseiKbn() As String
        Get
            ' 'S' and 'K' are held as String values, and the field is Nothing until assigned.
            Return _GesshoHasseiKbn
        End Get
        Set(ByVal value As String)
            _GesshoHasseiKbn = value
        End Set
    End Property
    ''' <summary>月末発生区分:要素なし=画面使用する・S='S'(売上棚卸)=売上棚卸・K='K'(金額0)=金額0</summary>
    Public Property GetsumatsuHasseiKbn() As String
        Get
            Return _GetsumatsuHasseiKbn
        End Get
        Set(ByVal value As String)
            _GetsumatsuHasseiKbn = value
        End Set
    End Property
    ''' <summary>月初表示状態:0=表示・1=非表示</summary>
    Public Property GesshoDispState() As Integer
        Get
            ' An Integer defaults to 0 and 0 means shown, so both the month-start and month-end
            ' sides read as shown until a caller sets 1.
            Return _GesshoDispState
        End Get
        Set(ByVal value As Integer)
            _GesshoDispState = value
        End Set
    End Property
    ''' <summary>月末表示状態:0=表示・1=非表示</summary>
    Public Property GetsumatsuDispState() As Integer
        Get
            Return _GetsumatsuDispState
        End Get
        Set(ByVal value As Integer)
            _GetsumatsuDispState = value
        End Set
    End Property
    ''' <summary>残高ポップアップデータクラス</summary>
    Public Property ZandakaPopup() As Fw.Data.CZaiZandakaPopupData
        Get
            ' The popup data starts as Nothing; this class creates none itself.
            Return _ZandakaPopup
        End Get
        Set(ByVal value As Fw.Data.CZaiZandakaPopupData)
            _ZandakaPopup = value
        End Set
    End Property

    ''' <summary>対象売上</summary>
    ''' <remarks>
    ''' 期間集計売上高+仮受消費税+建設仮勘定増減額</remarks>
    Public Property TaishoUriage() As Decimal
        Get
            ' The value is only stored, so the caller forms the sum. By the remark, sales of
            ' 1,000,000 plus 80,000 provisional tax received plus a 20,000
            ' construction-in-progress change give 1,100,000.
            Return _TaishoUriage
        End Get
        Set(ByVal value As Decimal)
            _TaishoUriage = value
        End Set
    End Property
    ''' <summary>原価率</summary>
    Public Property GenkaHiritsu() As Decimal
        Get
            ' The ratio multiplies TaishoUriage in the Uriage remark, so applied as written it is
            ' a factor such as 0.6, not a percentage such as 60.
            Return _GenkaHiritsu
        End Get
        Set(ByVal value As Decimal)
            _GenkaHiritsu = value
        End Set
    End Property
    ''' <summary>売上</summary>
    ''' <remarks>対象売上*原価率-仮払消費税-消費税期末納付額</remarks>
    Public Property Uriage() As Decimal
        Get
            ' By the remark, TaishoUriage 1,100,000 times GenkaHiritsu 0.6 is 660,000. Minus
            ' 30,000 provisional tax paid and 10,000 year-end tax payment, that gives 620,000; the
            ' setter stores whatever is passed.
            Return _Uriage
        End Get
        Set(ByVal value As Decimal)
            _Uriage = value
        End Set
    End Property
    ''' <summary>期首商品棚卸高</summary>
    Public Property KishuShohinTanaoroshi() As Decimal
        Get
            ' The opening inventory, purchases and closing inventory are stored independently;
            ' nothing here links them to SeizoGenka.
            Return _KishuShohinTanaoroshi
        End Get
        Set(ByVal value As Decimal)
            _KishuShohinTanaoroshi = value
        End Set
    End Property
    ''' <summary>仕入高</summary>
    Public Property Shiiredaka() As Decimal
        Get
            Return _Shiiredaka
        End Get
        Set(ByVal value As Decimal)
            _Shiiredaka = value
        End Set
    End Property
    ''' <summary>期末商品棚卸高</summary>
    Public Property KimatsuShohinTanaoroshi() As Decimal
        Get
            Return _KimatsuShohinTanaoroshi
        End Get
        Set(ByVal value As Decimal)
            _KimatsuShohinTanaoroshi = value
        End Set
    End Property
    ''' <summary>製造原価</summary>
    ''' <remarks>仕入高-仮払消費税-消費税期末納付額</remarks>
    Public Property SeizoGenka() As Decimal
        Get
            Return _SeizoGenka
        End Get
        Set(ByVal value As Decimal)
            _SeizoGenka = value
        End Set
    End Property
    ''' <summary>棚卸資産減耗損{貸借}</summary>
    Public Property TanaoroshiGenmoson() As Decimal
        Get
            ' A signed Decimal, stored as given; the UriageSorieki remark subtracts it.
            Return _TanaoroshiGenmoson
        End Get
        Set(ByVal value As Decimal)
            _TanaoroshiGenmoson = value
        End Set
    End Property
    ''' <summary>売上総利益</summary>
    ''' <remarks>売上-製造原価-棚卸資産減耗損</remarks>
    Public Property UriageSorieki() As Decimal
        Get
            ' By the remark, Uriage 620,000 minus SeizoGenka 400,000 minus TanaoroshiGenmoson
            ' 20,000 gives 200,000. Changing any input later leaves this stored figure unchanged.
            Return _UriageSorieki
        End Get
        Set(ByVal value As Decimal)
            _UriageSorieki = value
        End Set
    End Property
    ''' <summary>販売管理費計</summary>
    Public Property HanbaiKanrikei() As Decimal
        Get
            ' The pre-tax remark subtracts HanbaiKanrikei and adds EigyogaiSonneki, so both must
            ' carry the signs that formula expects.
            Return _HanbaiKanrikei
        End Get
        Set(ByVal value As Decimal)
            _HanbaiKanrikei = value
        End Set
    End Property
    ''' <summary>営業外損益</summary>
    Public Property EigyogaiSonneki() As Decimal
        Get
            Return _EigyogaiSonneki
        End Get
        Set(ByVal value As Decimal)
            _EigyogaiSonneki = value
        End Set
    End Property
    ''' <summary>税引前利益</summary>
    ''' <remarks>売上総利益-販売管理費計+営業外損益</remarks>
    Public Property ZeiritsumaeSoneki() As Decimal
        Get
            ' By the remark, UriageSorieki 200,000 minus HanbaiKanrikei 150,000 plus
            ' EigyogaiSonneki −5,000 gives 45,000; a negative non-operating figure lowers the
            ' result.
            Return _ZeiritsumaeSoneki
        End Get
        Set(ByVal value As Decimal)
            _ZeiritsumaeSoneki = value
        End Set
    End Property

    ''' <summary>複式傳票の最大傳票番号</summary>
    ''' <remarks>振替伝票を管理するデータを作成するのに使用する</remarks>
    Public Property MaxDenpyoNumber() As Integer
        Get
            ' The explicit 0 initializer equals the Integer default, so a new instance reports 0
            ' until the highest existing number is assigned.
            Return _MaxDenpyoNumber
        End Get
        Set(ByVal value As Integer)
            _MaxDenpyoNumber = value
        End Set
    End Property

#End Region

End Class
