' Result data for the bulk account-system change screen, pairing each master with a 現本用
' counterpart: account, report order, total breakdown, total account, report-quoted account,
' summary and fixed-cost ratio masters, plus the element-identification master and basic info.
' Values are held in private fields, and those that are exposed are reached through plain get/set
' properties with no checks. Nothing in the class loads, compares or releases these datasets.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
''' <summary>
''' 勘定科目体系一括変更画面の結果データクラスです
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.2.0")> _
Public Class ZaiSpKamokuTaikeiHenkoResultData
    Inherits Framework.Data.ResultData

#Region "メンバー変数"

    ''' <summary>
    ''' The 現本用 field and the plain field of each pair share one type, so only the property used
    ''' tells them apart, and setting one never changes the other.
    ''' </summary>
    Private m_KanjoKamokuGenpon As ZaiKanjoKamokuData                       '勘定科目マスタ（現本用）
    Private m_KanjoKamoku As ZaiKanjoKamokuData                             '勘定科目マスタ
    ''' <summary>
    ''' The element-identification master has no 現本用 counterpart in this class.
    ''' </summary>
    Private m_YosoShikibetsu As ZaiYosoShikibetsuData                       '要素識別マスタ
    Private m_ChohyoOrderGenpon As ZaiChohyoOrderData                       '帳票並列順マスタ（現本用）
    Private m_ChohyoOrder As ZaiChohyoOrderData                             '帳票並列順マスタ
    Private m_GokeiUchiwakeGenpon As ZaiGokeiUchiwakeData                   '合計内訳マスタ（現本用）
    Private m_GokeiUchiwake As ZaiGokeiUchiwakeData                         '合計内訳マスタ
    Private m_GokeiKamokuGenpon As ZaiGokeiKamokuData                       '合計科目マスタ（現本用）
    Private m_GokeiKamoku As ZaiGokeiKamokuData                             '合計科目マスタ
    Private m_ChohyoInyoKamokuGenpon As ZaiChohyoInyoKamokuData             '帳票引用科目マスタ（現本用）
    Private m_ChohyoInyoKamoku As ZaiChohyoInyoKamokuData                   '帳票引用科目マスタ
    Private m_TekiyoRensoGenpon As ZaiTekiyoRensoData                       '摘要数マスタ（現本用）
    Private m_TekiyoRenso As ZaiTekiyoRensoData                             '摘要数マスタ
    Private m_KoteihiHiritsuGenpon As ZaiKoteihiHiritsuData                 '固定費比率マスタ（現本用）
    Private m_KoteihiHiritsu As ZaiKoteihiHiritsuData                       '固定費比率マスタ
    ''' <summary>
    ''' Basic info dataset, Nothing until a caller assigns it through BasicInfoData.
    ''' </summary>
    Private m_BasicInfoData As ZaiBasicInfoData                             '基本情報

#End Region

#Region "プロパティ"

    ''' <summary>勘定科目マスタ（現本用）プロパティ</summary>
    Public Property KanjoKamokuGenpon() As ZaiKanjoKamokuData
        Get
            Return Me.m_KanjoKamokuGenpon
        End Get
        Set(ByVal Value As ZaiKanjoKamokuData)
            Me.m_KanjoKamokuGenpon = Value
        End Set
    End Property

    ''' <summary>勘定科目マスタプロパティ</summary>
    Public Property KanjoKamoku() As ZaiKanjoKamokuData
        Get
            Return Me.m_KanjoKamoku
        End Get
        Set(ByVal Value As ZaiKanjoKamokuData)
            Me.m_KanjoKamoku = Value
        End Set
    End Property

    ''' <summary>要素識別マスタプロパティ</summary>
    Public Property YosoShikibetsu() As ZaiYosoShikibetsuData
        Get
            Return Me.m_YosoShikibetsu
        End Get
        Set(ByVal Value As ZaiYosoShikibetsuData)
            Me.m_YosoShikibetsu = Value
        End Set
    End Property

    ''' <summary>帳票並列順マスタ（現本用）プロパティ</summary>
    Public Property ChohyoOrderGenpon() As ZaiChohyoOrderData
        Get
            Return Me.m_ChohyoOrderGenpon
        End Get
        Set(ByVal Value As ZaiChohyoOrderData)
            Me.m_ChohyoOrderGenpon = Value
        End Set
    End Property

    ''' <summary>合計内訳マスタ（現本用）プロパティ</summary>
    Public Property GokeiUchiwakeGenpon() As ZaiGokeiUchiwakeData
        Get
            Return Me.m_GokeiUchiwakeGenpon
        End Get
        Set(ByVal Value As ZaiGokeiUchiwakeData)
            Me.m_GokeiUchiwakeGenpon = Value
        End Set
    End Property
    ''' <summary>合計科目マスタ（現本用）プロパティ</summary>
    Public Property GokeiKamokuGenpon() As ZaiGokeiKamokuData
        Get
            Return Me.m_GokeiKamokuGenpon
        End Get
        Set(ByVal Value As ZaiGokeiKamokuData)
            Me.m_GokeiKamokuGenpon = Value
        End Set
    End Property
    ''' <summary>帳票引用科目マスタ（現本用）プロパティ</summary>
    Public Property ChohyoInyoKamokuGenpon() As ZaiChohyoInyoKamokuData
        Get
            Return Me.m_ChohyoInyoKamokuGenpon
        End Get
        Set(ByVal Value As ZaiChohyoInyoKamokuData)
            Me.m_ChohyoInyoKamokuGenpon = Value
        End Set
    End Property
    ''' <summary>摘要数マスタ（現本用）プロパティ</summary>
    Public Property TekiyoRensoGenpon() As ZaiTekiyoRensoData
        Get
            Return Me.m_TekiyoRensoGenpon
        End Get
        Set(ByVal Value As ZaiTekiyoRensoData)
            Me.m_TekiyoRensoGenpon = Value
        End Set
    End Property
    ''' <summary>基本情報</summary>
    Public Property BasicInfoData() As ZaiBasicInfoData
        Get
            Return Me.m_BasicInfoData
        End Get
        Set(ByVal Value As ZaiBasicInfoData)
            Me.m_BasicInfoData = Value
        End Set
    End Property
#End Region

End Class
