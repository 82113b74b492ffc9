' Shows a consumption-tax breakdown in two ElTabelle sheets, a detail sheet of account rows above
' a totals sheet, and lets the user drill from a detail cell into the matching journal entries.
' ShowData stores the search date range, turns redraw off and calls the subclass's BindData.
' BindData fills the sheets through ChangeMaxRow, ChangeMaxGokeiRow and the protected Set helpers,
' and ShowData then places the cursor and finds the last visible row. Four ArrayLists indexed by
' row, filled during binding, keep each row's account code, sub-account code, account kind and
' tax-rate category for later drill-down and expand/collapse. Load wires the sheet events and
' caches the editors of row 0, so that row must exist by then.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Kc.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

''' -----------------------------------------------------------------------------
''' <summary>
''' 消費税計算内訳書ユーザーコントロール基底クラス
''' </summary>
''' <remarks></remarks>
''' -----------------------------------------------------------------------------
Public MustInherit Class frmZaiKcShohizeiKeisanUchiwakehyoUserControlBase
    Inherits System.Windows.Forms.UserControl

#Region " デリゲートイベントハンドラを含む変数 "

    '''<summary>ドリルダウンイベント</summary>
    Public Event DrillDown(ByVal sender As Object, ByVal e As ZaiKcDrillDownEventArgs)

#End Region

#Region " Enum "

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 課税対象シートのカラムインデックス列挙
    ''' </summary>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Protected Enum MeisaiColumnIndex
        ''' <summary>課税対象_科目名称列</summary>
        KamokuMei
        ''' <summary>課税対象_科目コード列</summary>
        KamokuCode
        ''' <summary>課税対象_税率列(rs と ms をつなぐ列)</summary>
        ZeiRitsu
    End Enum

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 合計シートのカラムインデックス列挙
    ''' </summary>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Protected Enum GoukeiColumnIndex
        ''' <summary>合計_項目名列</summary>
        KoumokuMei
        ''' <summary>合計_税率列(rs と ms をつなぐ列)</summary>
        ZeiRitsu
    End Enum

#End Region

#Region " 定数 "

    '''<summary>無視するドリルダウン値 ハイフン-ライン</summary>
    Protected Const IgnoreDrillDownValueHyphenMinusLine As String = "-----------------"

    '''<summary>無視するドリルダウン値 アスタリスク*ライン</summary>
    Protected Const IgnoreDrilDownValueAsteriskLine As String = "*****************"

    '''<summary>データ項目出力形式:消費税及地方消費税合計額</summary>
    Protected Const MeisaiColumnHeaderNoData As String = "---------"

    '''<summary>データテーブルカラムID:税抜取引項目名称列</summary>
    Protected Const DataColumnHeaderZeinukiTorihikiName As String = "ZeinukiTorihikiName"
    '''<summary>データテーブルカラムID:税込取引金額項目名称列</summary>
    Protected Const DataColumnHeaderZeikomiTorihikiKingakuName As String = "ZeikomiTorihikiKingakuName"
    '''<summary>データテーブルカラムID:税込取引金額項目名称列</summary>
    Protected Const DataColumnHeaderZeikomiTorihikiFurikaeShohizeiName As String = "ZeikomiTorihikiFurikaeShohizeiName"

    '''<summary>データテーブルカラムID:課税対象明細_Zeiritsu列</summary>
    Protected Const DataColumnMeisaiZeiritsu As String = "Zeiritsu"
    '''<summary>データテーブルカラムID:課税対象明細_ZeiritsuKbn列</summary>
    Protected Const DataColumnMeisaiZeiritsuKubun As String = "ZeiritsuKbn"
    '''<summary>データテーブルカラムID:課税対象明細_矢印クリック時の科目コード列</summary>
    Protected Const DataColumnMeisaiKamokuCode As String = "KamokuCode"
    '''<summary>データテーブルカラムID:課税対象明細_表示名称列</summary>
    Protected Const DataColumnMeisaiHyojiName As String = "HyojiName"
    '''<summary>データテーブルカラムID:課税対象明細_税抜取引金額列</summary>
    Protected Const DataColumnMeisaiZeinukiTorihikiKingaku As String = "ZeinukiTorihikiKingaku"
    '''<summary>データテーブルカラムID:課税対象明細_税抜取引消費税列</summary>
    Protected Const DataColumnMeisaiZeinukiTorihikiShohizei As String = "ZeinukiTorihikiShohizei"
    '''<summary>データテーブルカラムID:課税対象明細_税込取引金額列</summary>
    Protected Const DataColumnMeisaiZeikomiTorihikiKingaku As String = "ZeikomiTorihikiKingaku"
    '''<summary>データテーブルカラムID:課税対象明細_税込取引短期消費税列</summary>
    Protected Const DataColumnMeisaiZeikomiTorihikiFurikaeShohizei As String = "ZeikomiTorihikiFurikaeShohizei"
    '''<summary>データテーブルカラムID:課税対象明細_課税売上高列</summary>
    Protected Const DataColumnMeisaiKazeiUriagedaka As String = "KazeiUriagedaka"
    '''<summary>データテーブルカラムID:課税対象明細_輸出列</summary>
    Protected Const DataColumnMeisaiYushutsu As String = "Yushutsu"
    '''<summary>データテーブルカラムID:課税対象明細_輸出区分列</summary>
    Protected Const DataColumnMeisaiYushutsuKbn As String = "YushutsuKbn"
    '''<summary>データテーブルカラムID:課税対象明細_非課税輸出等列</summary>
    Protected Const DataColumnMeisaiHiKazeiYushutsu As String = "HiKazeiYushutsu"
    '''<summary>データテーブルカラムID:課税対象明細_非課税輸出等区分列</summary>
    Protected Const DataColumnMeisaiHiKazeiYushutsuKbn As String = "HiKazeiYushutsuKbn"
    '''<summary>データテーブルカラムID:課税対象明細_非課税対象額列</summary>
    Protected Const DataColumnMeisaiHikazei As String = "Hikazei"
    '''<summary>データテーブルカラムID:課税対象明細_非課税対象額区分列</summary>
    Protected Const DataColumnMeisaiHikazeiKbn As String = "HikazeiKbn"
    '''<summary>データテーブルカラムID:課税対象明細_不課税取引(対象外取引)列</summary>
    Protected Const DataColumnMeisaiZeigaiTorihiki As String = "ZeigaiTorihiki"
    '''<summary>データテーブルカラムID:課税対象明細_不課税取引区分(対象外取引)列</summary>
    Protected Const DataColumnMeisaiZeigaiTorihikiKbn As String = "ZeigaiTorihikiKbn"
    '''<summary>データテーブルカラムID:課税対象明細_合計金額列</summary>
    Protected Const DataColumnMeisaiTotalKingaku As String = "TotalKingaku"
    '''<summary>データテーブルカラムID:課税対象明細_合計金額区分列</summary>
    Protected Const DataColumnMeisaiTotalKingakuKbn As String = "TotalKingakuKbn"

    '''<summary>データテーブルカラムID:課税対象明細_科目内部ID</summary>
    Protected Const DataColumnMeisaiKamokuNaibuID As String = "KamokuNaibuID"
    '''<summary>データテーブルカラムID:課税対象明細_取引種別科目区分</summary>
    Protected Const DataColumnMeisaiKamokuKbn As String = "KamokuKbn"
    '''<summary>データテーブルカラムID:課税対象明細_表示行区分</summary>
    Protected Const DataColumnMeisaiRowHeaderHyoJiKbn As String = "RowHeaderHyoJiKbn"
    '''<summary>データテーブルカラムID:課税対象明細_親科目コード</summary>
    Protected Const DataColumnMeisaiKanjoKamokuCode As String = "KanjoKamokuCode"
    '''<summary>データテーブルカラムID:課税対象明細_補助科目コード</summary>
    Protected Const DataColumnMeisaiHojoKamokuCode As String = "HojoKamokuCode"

    ''' <summary>データテーブルカラムID:課税対象明細_特定課税仕入れ列</summary>
    Protected Const DataColumnMeisaiTokuteiKazeiShiire As String = "TokuteiKazeiShiire"
    ''' <summary>データテーブルカラムID:課税対象明細_特定課税仕入れ区分列</summary>
    Protected Const DataColumnMeisaiTokuteiKazeiShiireKbn As String = "TokuteiKazeiShiireKbn"

    '''<summary>データテーブルカラムID:合計項目C5別表Zeiritsu</summary>
    Protected Const DataColumnGokeiZeiritsu As String = "Zeiritsu"
    '''<summary>データテーブルカラムID:新4表の期間(Label)</summary>
    Protected Const DataColumnGokeiShinKyuLabel As String = "ShinKyuLabel"
    '''<summary>データテーブルカラムID:合計項目C5別表税抜取引金額</summary>
    Protected Const DataColumnGokeiZeinukiTorihikiKingaku As String = "ZeinukiTorihikiKingaku"
    '''<summary>データテーブルカラムID:合計項目C5別表税抜取引消費税列</summary>
    Protected Const DataColumnGokeiZeinukiTorihikiShohizei As String = "ZeinukiTorihikiShohizei"
    '''<summary>データテーブルカラムID:合計項目C5別表税込取引金額</summary>
    Protected Const DataColumnGokeiZeikomiTorihikiKingaku As String = "ZeikomiTorihikiKingaku"
    '''<summary>データテーブルカラムID:合計項目C5別表税込取引短期消費税列</summary>
    Protected Const DataColumnGokeiZeikomiTorihikiFurikaeShohizei As String = "ZeikomiTorihikiFurikaeShohizei"
    '''<summary>データテーブルカラムID:合計項目C5別表課税売上高</summary>
    Protected Const DataColumnGokeiKazeiUriagedaka As String = "KazeiUriagedaka"
    '''<summary>データテーブルカラムID:合計項目C5別表輸出額</summary>
    Protected Const DataColumnGokeiYushutsu As String = "Yushutsu"
    '''<summary>データテーブルカラムID:合計項目C5非課税輸出等額</summary>
    Protected Const DataColumnGokeiHiKazeiYushutsu As String = "HiKazeiYushutsu"
    '''<summary>データテーブルカラムID:合計項目C5別表非課税額</summary>
    Protected Const DataColumnGokeiHikazei As String = "Hikazei"
    '''<summary>データテーブルカラムID:合計項目C5別表特定課税仕入</summary>
    Protected Const DataColumnGokeiTokuteiKazeiShiire As String = "TokuteiKazeiShiire"
#End Region

#Region " 仮想メソッドを含む変数定義や仮想メソッド "

    '''<summary>DrillDownMeisaiSheet の代わりのファンクション作成時にオーバーライドする</summary>
    Protected MustOverride Function GetDrillDownFilterExpression(ByVal columnIndex As Integer, ByVal rowindex As Integer) As String

    ''' <summary>
    ''' 内訳表の各シートにデータをバインドする
    ''' </summary>
    ''' <param name="headerData"></param>
    ''' <param name="meisaiData">課税対象明細 データテーブル</param>
    ''' <param name="goukeiData">合計 データテーブル</param>
    ''' <remarks></remarks>
    Protected MustOverride Sub BindData(ByVal headerData As DataTable, ByVal meisaiData As DataTable, ByVal goukeiData As DataTable)

#End Region

#Region " 内部処理用定数 "

    ''' <summary>
    ''' Row header caption marking a parent row whose sub-account rows are hidden and can be
    ''' expanded. MeisaiVisibleControl decides what to do from this caption, so a row only toggles
    ''' once a subclass has set it through SetMeisaiRowHeaderCaption(row, True).
    ''' </summary>
    Private Const CaptionCanExpand As String = "＋"

    ''' <summary>
    ''' Caption for a parent row whose sub-account rows are shown. Only MeisaiVisibleControl sets
    ''' it, through the private string overload of SetMeisaiRowHeaderCaption.
    ''' </summary>
    Private Const CaptionHasExpanded As String = "－"

    ''' <summary>
    ''' Caption for rows with nothing to toggle. MeisaiVisibleControl also compares its optional
    ''' visibleMode with this constant, and the parameter's default equals it, so a call without a
    ''' mode toggles whichever way the caption allows.
    ''' </summary>
    Private Const CaptionNormal As String = ""

#End Region

#Region " サブクラス等で使用可能な定数定義 "
    '''<summary>表に表示するフィルター項目列 「伝票日付」</summary>
    Protected Const FilterColumnDenpyoDate As String = "DenpyoDate"

    '''<summary>表に表示するフィルター項目列 借方_入力区分</summary>
    Protected Const FilterColumnKariInputKbn As String = "KariInputKbn"
    '''<summary>表に表示するフィルター項目列 借方_課税区分</summary>
    Protected Const FilterColumnKariKazeiKbn As String = "KariKazeiKbn"
    '''<summary>表に表示するフィルター項目列 借方_科目コード</summary>
    Protected Const FilterColumnKariKamokuCode As String = "KariKamokuCode"
    '''<summary>表に表示するフィルター項目列 借方_税率区分</summary>
    Protected Const FilterColumnKariZeiritsuKbn As String = "KariZeiritsuKbn"
    '''<summary>表に表示するフィルター項目列 借方_請求書区分</summary>
    Protected Const FilterColumnKariSeikyuKbn As String = "KariSeikyuKbn"

    '''<summary>表に表示するフィルター項目列 貸方_入力区分</summary>
    Protected Const FilterColumnKashiInputKbn As String = "KashiInputKbn"
    '''<summary>表に表示するフィルター項目列 貸方_課税区分</summary>
    Protected Const FilterColumnKashiKazeiKbn As String = "KashiKazeiKbn"
    '''<summary>表に表示するフィルター項目列 貸方_科目コード</summary>
    Protected Const FilterColumnKashiKamokuCode As String = "KashiKamokuCode"
    '''<summary>表に表示するフィルター項目列 貸方_税率区分</summary>
    Protected Const FilterColumnKashiZeiritsuKbn As String = "KashiZeiritsuKbn"
    '''<summary>表に表示するフィルター項目列 貸方_請求書区分</summary>
    Protected Const FilterColumnKashiSeikyuKbn As String = "KashiSeikyuKbn"

    ''' <summary>ZaiFw2ShBdIcMHyojiKbn.HyojiKbn 01:外税方式</summary>
    Protected NyuryokuKubunZeiGai As String = "0"

    ''' <summary>ZaiFw2ShBdIcMHyojiKbn.HyojiKbn 02:内税方式</summary>
    Protected NyuryokuKubunZeiNuki As String = "1"

    ''' <summary>ZaiFw2ShBdIcMHyojiKbn.HyojiKbn 03:込税方式</summary>
    Protected NyuryokuKubunZeiKomi As String = "2"


    ''' <summary>科目区分_親科目</summary>
    Protected KamokuKbnKanjoKamoku As String = "0"

    ''' <summary>科目区分_補助科目</summary>
    Protected KamokuKbnHojoKamoku As String = "1"

#End Region

#Region " 自クラス内で共通して使用する定数定義 "

    '''<summary>行幅</summary>
    Private Const RowHeight As Integer = 20

    ''' <summary>補助科目行の背景色</summary>
    Private ReadOnly CellBackColorHojoKamokuRow As Color = Color.FromArgb(255, 255, 192)

#End Region

#Region " フィールド "
    ''' <summary>ドリルダウン処理において除外するセルの値</summary>
    Private m_IgnoreDrillDownCellValues() As String

    ''' <summary>課税対象シートにおいてドリルダウン処理対象から除外するカラム</summary>
    Private m_IgnoreDrillDownMeisaiColumnIndex() As Integer

    '''<summary>隠しカラムと矢印カラム以外の一番左のカラムインデックス</summary>
    Private m_topActiveMeisaiColumnIndex As Integer

    ''' <summary>隠しカラム以外の一番右のカラムインデックス</summary>
    Private m_lastActiveMeisaiColumnIndex As Integer

    '''<summary>マウスカーソルを表示する一番下の行インデックス</summary>
    Private m_lastActiveMeisaiRowIndex As Integer

    '税率系のみ
    Private m_avoidZeiritsuSearchConditionMeisaiColumnIndex() As Integer

    ''' <summary>DrillDownFilterString 作成メソッドに渡す内訳表タイプ</summary>
    Private m_gridUchiwakehyoType As ZaiShConst.ShohizeiUchiwakeID
#End Region

#Region " プロパティ "

    ''' <summary>課税対象シートにおいてドリルダウン処理対象から除外するカラム</summary>
    Private ReadOnly Property IgnoreDrillDownMeisaiColumnIndex() As Integer()
        Get
            ' Returns the live array. AddIgnoreDrillDownMeisaiIndex builds a new array from it
            ' rather than changing this one in place.
            Return m_IgnoreDrillDownMeisaiColumnIndex
        End Get
    End Property

    '''<summary>ユーザコンテキスト取得</summary>
    Protected ReadOnly Property ParentFormUserContextData() As UserContextData
        Get
            ' ParentForm is cast to FormBase. If the control is not yet on a form, ParentForm is
            ' Nothing and reading UserContext throws. If the parent form is not a FormBase, the
            ' cast throws. Both service calls in this class take their context from here.
            Return CType(Me.ParentForm, FormBase).UserContext
        End Get
    End Property

    ''' <summary>DrillDownFilterString 作成メソッドに渡す内訳表タイプ</summary>
    Protected Property GridUchiwakehyoType() As ZaiShConst.ShohizeiUchiwakeID
        Get
            Return m_gridUchiwakehyoType
        End Get
        Set(ByVal value As ZaiShConst.ShohizeiUchiwakeID)
            m_gridUchiwakehyoType = value
        End Set
    End Property

    '''<summary>隠しカラムと矢印カラム以外の一番左のカラムインデックス</summary>
    Protected Overridable ReadOnly Property TopActiveMeisaiColumnIndex() As Integer
        Get
            ' Defaults to 3, set in the constructor: the first column after the three label
            ' columns of MeisaiColumnIndex. It is the left bound for keyboard movement, the cursor
            ' column for SetTopPosition and MeisaiVisibleControl, and the first column whose
            ' editor is cached.
            Return m_topActiveMeisaiColumnIndex
        End Get
    End Property

    '''<summary>隠しカラム以外の一番右のカラムインデックス</summary>
    Protected Overridable ReadOnly Property LastActiveMeisaiColumnIndex() As Integer
        Get
            ' Computed once in MyLoad as Columns.Count - 4. With 12 columns this is 8. It is the
            ' right bound for keyboard movement, the last column given the numeric back color in
            ' ChangeMaxRow, and the end of the sub-account row tint.
            Return m_lastActiveMeisaiColumnIndex
        End Get
    End Property

    '''<summary>マウスカーソルを表示する一番下の行インデックス</summary>
    Protected Overridable ReadOnly Property LastActiveMeisaiRowIndex() As Integer
        Get
            ' Stays 0 until ResetMeisaiVisibleRowPosition finds the lowest non-hidden row.
            ' ShowData and MeisaiVisibleControl refresh it, so it follows expand and collapse.
            Return m_lastActiveMeisaiRowIndex
        End Get
    End Property

    ''' <summary>RowHeaderより左端のカラム情報</summary>
    Protected ReadOnly Property IgnoreDrillDownCellValues() As String()
        Get
            ' Exact strings compared against a cell's DB value. Cells holding one of them get no
            ' hand cursor and no drill-down.
            Return m_IgnoreDrillDownCellValues
        End Get
    End Property

    ''' <summary>税率による検索条件を回避する列</summary>
    Protected Property AvoidZeiritsuSearchConditionMeisaiColumnIndex() As Integer()
        Get
            ' Detail columns listed here are searched without a tax-rate category condition. The
            ' constructor sets an empty array, so by default every column passes the row's rate
            ' category to the search.
            Return m_avoidZeiritsuSearchConditionMeisaiColumnIndex
        End Get
        Set(ByVal value As Integer())
            ' Replaces the whole array. DrillDownMeisaiSheet checks membership with Array.IndexOf,
            ' so order and duplicates do not matter.
            m_avoidZeiritsuSearchConditionMeisaiColumnIndex = value
        End Set
    End Property

    ''' <summary>課税対象シートとキャストされたシート</summary>
    Private ReadOnly Property TargetMeisaiSheet() As JalnorexSheetEx
        Get
            ' The detail sheet accessor that most members use. Redraw is switched through
            ' dgdKazeiList directly in ShowData and MeisaiVisibleControl.
            Return shtKazeiList
        End Get
    End Property

    ''' <summary>合計シートとキャストされたシート</summary>
    Private ReadOnly Property TargetGoukeiSheet() As JalnorexSheetEx
        Get
            ' The totals sheet accessor, used for row setup, values, row headers and scroll
            ' synchronisation.
            Return shtGokeiList
        End Get
    End Property

#End Region

#Region " コンストラクタ "
    ''' <summary>
    ''' Tax-rate category of each detail row, as a string. SetMeisaiZeiritsuValue adds to it with
    ''' Insert at the row index, and GetMeisaiZeiritsuKubun reads it for drill-down and the date
    ''' filter. ShowData and ChangeMaxRow clear it.
    ''' </summary>
    Private _zeiritsuKubun As ArrayList
    ''' <summary>
    ''' Parent account code of each detail row, added by SetMeisaiKamokuValue. MeisaiVisibleControl
    ''' uses it to find the run of rows under a parent, and the journal search uses it as the
    ''' account condition.
    ''' </summary>
    Private _kanjoKamokuCode As ArrayList
    ''' <summary>
    ''' Account kind of each detail row as passed to SetMeisaiKamokuValue. IsHojoMeisaiRow compares
    ''' it with KamokuKbnHojoKamoku.
    ''' </summary>
    Private _KamokuKbn As ArrayList
    ''' <summary>
    ''' Sub-account code of each detail row. It is passed unchanged to the journal search as both
    ''' the From and To sub-account code.
    ''' </summary>
    Private _hojoKamokuCode As ArrayList

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' The designer-created components, including the two sheets, must exist before the fields
        ' below and the Load handler touch them.
        MyBase.New()

        InitializeComponent()

        ' Columns 0 to 2 are KamokuMei, KamokuCode and ZeiRitsu. These label columns never drill
        ' down, and AddIgnoreDrillDownMeisaiIndex can only add to this set.
        Me.m_IgnoreDrillDownMeisaiColumnIndex = New Integer() {0, 1, 2}
        ' The two placeholder lines that SetMeisaiCellKingaku writes for category 1 and 2 cells.
        ' Listing them here keeps those cells from drilling down.
        Me.m_IgnoreDrillDownCellValues = New String() {IgnoreDrillDownValueHyphenMinusLine, IgnoreDrilDownValueAsteriskLine}
        ' Empty by default, so the rate category condition applies to every column until a
        ' subclass sets the property.
        m_avoidZeiritsuSearchConditionMeisaiColumnIndex = New Integer() {}
        ' The four per-row lists start empty. The Insert calls that fill them need each row index
        ' to be at most the current count, so rows must be registered in ascending order starting
        ' at 0.
        _zeiritsuKubun = New ArrayList
        _kanjoKamokuCode = New ArrayList
        _KamokuKbn = New ArrayList
        _hojoKamokuCode = New ArrayList
        ' Column 3 is the first column after the three MeisaiColumnIndex label columns.
        m_topActiveMeisaiColumnIndex = 3
    End Sub

#End Region

#Region " メソッド "

    ''' <summary>
    ''' ロード処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MyLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' In the designer no handlers are attached and no editors are cached, because the steps
        ' below read sheet cells and the runtime layout.
        If Me.DesignMode() Then
            Return
        End If

        ' Handlers are attached here, once per Load. The detail sheet gets double-click, key,
        ' cell-enter, mouse-move and row-header click. Only the totals sheet's Scroll is hooked,
        ' so horizontal scrolling of the detail sheet follows the totals sheet.
        AddHandler TargetMeisaiSheet.CellDoubleClick, AddressOf CellDoubleClick
        AddHandler TargetMeisaiSheet.KeyDown, AddressOf TargetMeisaiSheetKeyDown
        AddHandler TargetMeisaiSheet.EnteredCell, AddressOf TargetMeisaiSheetEnteredCell
        AddHandler TargetGoukeiSheet.Scroll, AddressOf TargetGoukeiSheetScroll
        AddHandler TargetMeisaiSheet.MouseMove, AddressOf TargetMeisaiSheetMouseMove
        AddHandler TargetMeisaiSheet.RowHeaders.HeaderClick, AddressOf TargetMeisaiSheetRowHeaderClick

        ' 固定値の設定
        m_lastActiveMeisaiColumnIndex = TargetMeisaiSheet.Columns.Count - 4

        'Editor参照取得
        _stringCellStyle = TargetMeisaiSheet(0, 0).Editor.Clone

        ' Clones the editors of row 0 for columns TopActiveMeisaiColumnIndex to Count - 3. With 12
        ' columns that is columns 3 to 9, seven editors. ChangeMaxRow puts them back in the same
        ' order. DirectCast throws if any of those cells does not hold a NumberEditor.
        Dim list As New ArrayList
        For i As Integer = TopActiveMeisaiColumnIndex To TargetMeisaiSheet.Columns.Count - 3
            list.Add(DirectCast(TargetMeisaiSheet(i, 0).Editor.Clone, GrapeCity.Win.ElTabelle.Editors.NumberEditor))
        Next
        ' The clones are kept as an array that ChangeMaxRow indexes from 0 in step with its column
        ' loop.
        _numericCellStyleArray = list.ToArray(GetType(GrapeCity.Win.ElTabelle.Editors.NumberEditor))

        ' The back color of the first numeric cell in row 0. ChangeMaxRow reapplies this single
        ' color to every numeric column up to LastActiveMeisaiColumnIndex.
        _numericCellBackColor = TargetMeisaiSheet(TopActiveMeisaiColumnIndex, 0).BackColor

    End Sub

    ''' <summary>
    ''' 課税対象_セルのダブルクリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CellDoubleClick(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ClickEventArgs)
        ' Double-click passes the clicked cell to the same path as the Space key. Column and value
        ' checks happen inside DoDrillDown.
        Try
            DoDrillDown(e.Row, e.Column)
        Catch ex As Exception
            ' Any failure, including the service call behind the drill-down, is shown in a message
            ' box and does not leave the event handler.
            UIUtil.ShowErrorMessage("ダブルクリック時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 課税対象_キー押下
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overridable Sub TargetMeisaiSheetKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' The active column is read before the key is examined because both the arrow and
        ' Enter/Tab branches compare it with the active column bounds.
        Dim cCol As Integer
        Dim cRow As Integer
        Try
            '現在のカラムインデックスを取得しておく
            cCol = TargetMeisaiSheet.ActivePosition.Column

            ' Enter and Tab behave the same way: they move one cell forward, or one cell backward
            ' with Shift, and leave the control only at either end of the active area.
            If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                '現在の行インデックスを取得しておく
                cRow = TargetMeisaiSheet.ActivePosition.Row
                ' Only Shift exactly. Other modifier combinations, such as Ctrl+Shift, take the
                ' forward branch.
                If e.Modifiers = Keys.Shift Then
                    ' At the top-left active cell, the TopActiveMeisaiColumnIndex column in row 0,
                    ' Shift+Enter/Tab moves focus to the previous control on the parent form.
                    If cCol = Me.TopActiveMeisaiColumnIndex AndAlso 0 = cRow Then
                        Me.ParentForm.SelectNextControl(Me, False, True, True, True)
                    Else
                        ' MovePrevForceCell moves one cell backward inside the sheet.
                        TargetMeisaiSheet.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MovePrevForceCell)
                    End If
                Else
                    ' At the last active column of the last visible row, Enter/Tab moves focus to
                    ' the next control. This depends on ResetMeisaiVisibleRowPosition having kept
                    ' LastActiveMeisaiRowIndex current.
                    If cCol = Me.LastActiveMeisaiColumnIndex AndAlso cRow = Me.LastActiveMeisaiRowIndex Then
                        Me.ParentForm.SelectNextControl(Me, True, True, True, True)
                    Else
                        ' MoveNextForceCell moves one cell forward inside the sheet.
                        TargetMeisaiSheet.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MoveNextForceCell)
                    End If
                End If
                ' Marks Enter and Tab as handled so the sheet does not run its own default
                ' handling as well.
                e.Handled = True

            ElseIf e.KeyCode = Keys.Left AndAlso cCol <> Me.TopActiveMeisaiColumnIndex Then
                '左矢印キー押下されてget.code.active.columnindexではない時は、MovePrevForceCell
                TargetMeisaiSheet.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MovePrevForceCell)
                ' A Left arrow press on the leftmost active column is not handled here and falls
                ' through to the sheet's default behaviour.
                e.Handled = True

            ElseIf e.KeyCode = Keys.Right AndAlso cCol <> Me.LastActiveMeisaiColumnIndex Then
                '右矢印キー押下されてget.code.last.columnindex以外の列ではMoveNextForceCell
                TargetMeisaiSheet.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MoveNextForceCell)
                ' Right arrow is treated the same way at the last active column.
                e.Handled = True
            ElseIf e.KeyCode = Keys.Add OrElse e.KeyCode = Keys.Oemplus Then
                '「＋」キーが押下された場合は階層を展開する
                MeisaiVisibleControl(TargetMeisaiSheet.ActivePosition.Row, "+")
            ElseIf e.KeyCode = Keys.Subtract OrElse e.KeyCode = Keys.OemMinus Then
                '「－」キーが押下された場合は階層を折りたたむ
                MeisaiVisibleControl(TargetMeisaiSheet.ActivePosition.Row, "-")
            ElseIf e.KeyCode = Keys.Space Then
                ' Space drills down on the active cell through the same checks as a double-click.
                ' The expand, collapse and Space branches do not set Handled.
                DoDrillDown(TargetMeisaiSheet.ActivePosition.Row, TargetMeisaiSheet.ActivePosition.Column)
            End If
        Catch ex As Exception
            ' The "+" and "-" branches can throw from MeisaiVisibleControl; the error is shown
            ' here rather than propagated.
            UIUtil.ShowErrorMessage("キー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 課税対象_セルを選択
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TargetMeisaiSheetEnteredCell(ByVal sender As Object, ByVal e As System.EventArgs)
        '0行目を固定するために課税対象シートの先頭行が動いた瞬間に、合計シートの先頭行を0行目に固定する
        TargetGoukeiSheet.TopLeft = New GrapeCity.Win.ElTabelle.Position(TargetMeisaiSheet.TopLeft.Column, 0)
    End Sub

    ''' <summary>
    ''' 課税対象_マウス移動
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TargetMeisaiSheetMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        '項目ヘルプ表示中はカーソル変更処理処理しない
        If HelpController.Instance.IsItemHelp Then
            ' While item help is showing, the cursor is left as it is.
            Return
        End If

        ' HitTest returns which part of the sheet is under the pointer and fills range with the
        ' cell position there.
        Dim area As GrapeCity.Win.ElTabelle.SheetArea
        Dim range As GrapeCity.Win.ElTabelle.Range = Nothing
        area = TargetMeisaiSheet.HitTest(New Point(e.X, e.Y), range)
        '判定エリアがDataAreaとCellPadding内にマウスが移動した場合の処理
        If GrapeCity.Win.ElTabelle.SheetArea.DataArea = area OrElse GrapeCity.Win.ElTabelle.SheetArea.CellPadding = area Then
            'ドリルダウン無視対象カラムと無視対象値は除外する
            If IsValidDrillDownColumn(range.Position.Column) AndAlso IsValidDrillDownValue(Convert.ToString(Me.TargetMeisaiSheet.GetDBValue(range.Position))) Then
                ' The hand cursor appears only over cells that DoDrillDown would act on, because
                ' this uses the same column and value checks.
                TargetMeisaiSheet.CrossCursor = System.Windows.Forms.Cursors.Hand
            Else
                ' Cells in ignored columns or holding a placeholder line get the sheet's normal
                ' cursor.
                TargetMeisaiSheet.CrossCursor = Nothing
            End If
        Else
            ' Headers and any area outside the cells also get the normal cursor.
            TargetMeisaiSheet.CrossCursor = Nothing
        End If
    End Sub

    ''' <summary>
    ''' 課税対象_シートの行ヘッダをクリックした場合の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Sub TargetMeisaiSheetRowHeaderClick(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ClickEventArgs)
        ' A header click passes no mode, so the row toggles between expanded and collapsed
        ' according to its current caption.
        Try
            MeisaiVisibleControl(e.Row)
        Catch ex As Exception
            ' Exceptions rethrown by MeisaiVisibleControl end up in this message box.
            UIUtil.ShowErrorMessage("行ヘッダークリック時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 合計_スクロール
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TargetGoukeiSheetScroll(ByVal sender As Object, ByVal e As System.EventArgs)
        '課税対象シートの左上を合計シートの左上に同期する
        TargetMeisaiSheet.TopLeft = New GrapeCity.Win.ElTabelle.Position(TargetGoukeiSheet.TopLeft.Column, TargetMeisaiSheet.TopLeft.Row)
    End Sub

    ''' <summary>
    ''' 課税対象 シート DrillDown 無効カラムを設定する
    ''' </summary>
    ''' <param name="ignoreIndex"></param>
    ''' <remarks></remarks>
    Private Sub ReDefineIgnoreDrillDownMeisaiColumnIndex(ByVal ignoreIndex() As Integer)
        ' Replaces the array reference. IsValidDrillDownColumn reads the field, so the change
        ' applies to the next mouse move or drill-down.
        m_IgnoreDrillDownMeisaiColumnIndex = ignoreIndex
    End Sub

    ''' <summary>
    ''' 課税対象 シート DrillDown 無効カラムを追加定義する
    ''' </summary>
    ''' <param name="addIgnoreIndex"></param>
    ''' <remarks></remarks>
    Protected Sub AddIgnoreDrillDownMeisaiIndex(ByVal ParamArray addIgnoreIndex() As Integer)
        ' Copies the current columns into an ArrayList, appends the new ones and converts the
        ' result back. For example, {0,1,2} plus 7 gives {0,1,2,7}. A repeated index only adds a
        ' duplicate entry.
        Dim arr As ArrayList = New ArrayList(IgnoreDrillDownMeisaiColumnIndex())
        arr.AddRange(addIgnoreIndex)
        ReDefineIgnoreDrillDownMeisaiColumnIndex(arr.ToArray(GetType(Integer)))
    End Sub

    '''<summary>
    ''' 課税対象シートの一番左の行のインデックスを返す。
    '''</summary>
    Protected Function GetTopPosition() As GrapeCity.Win.ElTabelle.Position
        ' With no rows, the default-constructed Position is returned unchanged, and SetNewPosition
        ' tests IsEmpty before applying it.
        Dim newPosition As New GrapeCity.Win.ElTabelle.Position
        '表示する課税対象の行が1行でもある場合
        If 0 < TargetMeisaiSheet.Rows.Count Then
            ' The top position is the first active column in row 0, even if row 0 is hidden.
            newPosition = New GrapeCity.Win.ElTabelle.Position(TopActiveMeisaiColumnIndex, 0)
        End If
        Return newPosition
    End Function

    '''<summary>
    ''' 課税対象シートの最終位置を返す。
    '''</summary>
    Private Function GetLastPosition() As GrapeCity.Win.ElTabelle.Position
        ' This uses LastActiveMeisaiRowIndex, which is only current after
        ' ResetMeisaiVisibleRowPosition has run.
        Dim newPosition As New GrapeCity.Win.ElTabelle.Position
        '表示する課税対象の行が1行でもある場合
        If 0 < TargetMeisaiSheet.Rows.Count Then
            newPosition = New GrapeCity.Win.ElTabelle.Position(LastActiveMeisaiColumnIndex, LastActiveMeisaiRowIndex)
        End If
        Return newPosition
    End Function

    ''' <summary>
    ''' ActivePosition を設定する
    ''' </summary>
    ''' <param name="newPosition"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetNewPosition(ByVal newPosition As GrapeCity.Win.ElTabelle.Position) As Boolean
        ' Returns True only when the position was applied to the detail sheet, so callers can tell
        ' an empty sheet apart.
        Dim returnValue As Boolean = False
        If newPosition.IsEmpty = False Then
            TargetMeisaiSheet.ActivePosition = newPosition
            returnValue = True
        End If
        Return returnValue
    End Function

    ''' <summary>
    ''' 課税対象シート ActivePosition を先頭にする
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetTopPosition() As Boolean
        ' ShowData calls this after binding so the cursor starts at the first active cell.
        Return SetNewPosition(GetTopPosition())
    End Function

    ''' <summary>
    ''' 最下部行にスクロールする
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetLastPosition() As Boolean
        ' Moves to the last active column of the lowest visible row.
        Return SetNewPosition(GetLastPosition())
    End Function
    ''' <summary>
    ''' 課税対象 ページ単位スクロール True = 前頁 / False = 次頁
    ''' </summary>
    ''' <param name="isFoward"></param>
    ''' <remarks></remarks>
    Public Sub PageScroll(ByVal isFoward As Boolean)
        ' The flag is passed straight to the sheet controller. The two wrapper methods below pass
        ' False for forward and True for backward.
        Me.TargetMeisaiSheet.Controller.PageScroll(isFoward)
    End Sub

    ''' <summary>
    ''' 課税対象 ページ単位フォワードスクロール
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub PageScrollForward()
        ' Forward page scroll, the same as PageScroll(False).
        Me.TargetMeisaiSheet.Controller.PageScroll(False)
    End Sub

    ''' <summary>
    ''' 課税対象 ページ単位バックワードスクロール
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub PageScrollBackward()
        ' Backward page scroll, the same as PageScroll(True).
        Me.TargetMeisaiSheet.Controller.PageScroll(True)
    End Sub

    ''' <summary>
    ''' 課税対象シートのドリルダウン処理
    ''' </summary>
    ''' <param name="columnIndex"></param>
    ''' <param name="rowIndex"></param>
    ''' <remarks></remarks>
    Private Sub DrillDownMeisaiSheet(ByVal columnIndex As Integer, ByVal rowIndex As Integer)
        ' The fresh dataset gets only the rows that pass the subclass filter, so the event
        ' receiver never sees the full search result.
        Dim shiwakeSearchResultInfo As New CZaiShiwakeSearchKekkaInfoData
        Dim setDrillDownValueInfo As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow
        Dim alShiwake As CZaiShiwakeSearchKekkaInfoData
        Dim zeiritsuKubun As String
        Dim selectedRows() As DataRow

        ' An empty rate category means the search adds no tax-rate condition.
        zeiritsuKubun = String.Empty
        ' 税率による検索条件を回避する列の場合は税率条件なしとする
        If Array.IndexOf(AvoidZeiritsuSearchConditionMeisaiColumnIndex, columnIndex) < 0 Then
            zeiritsuKubun = GetMeisaiZeiritsuKubun(rowIndex)
        End If
        ' The search uses this row's parent account code and sub-account code from the per-row
        ' lists, plus the date range stored by ShowData. Rows that were never registered throw
        ' here.
        alShiwake = GetShiwaleDenpyoList(GetMeisaiKamokuCode(rowIndex), GetMeisaiHojoKamokuCode(rowIndex), zeiritsuKubun)
        ' The subclass builds the filter for this cell, often from the protected helpers such as
        ' GetMeisaiHidukeFilterString and AppendFilterString. Matches are ordered by Tsukisu,
        ' DenpyoDate and InputSortNumber.
        selectedRows = alShiwake.C_ZaiShiwakeSearchKekkaInfo.Select(GetDrillDownFilterExpression(columnIndex, rowIndex), "Tsukisu, DenpyoDate, InputSortNumber")

        ' ImportRow copies each selected row into the new dataset's table, keeping the sort order
        ' from Select.
        For Each setDrillDownValueInfo In selectedRows
            shiwakeSearchResultInfo.C_ZaiShiwakeSearchKekkaInfo.ImportRow(setDrillDownValueInfo)
        Next
        ' AcceptChanges leaves the imported rows in the Unchanged state before they are handed on.
        shiwakeSearchResultInfo.C_ZaiShiwakeSearchKekkaInfo.AcceptChanges()
        ' The event carries the column, the row and the filtered entries. DoDrillDown takes its
        ' arguments as (row, column) but calls this method as (column, row).
        RaiseEvent DrillDown(Me, New ZaiKcDrillDownEventArgs(columnIndex, rowIndex, shiwakeSearchResultInfo))
    End Sub

    ''' <summary>
    ''' 「所属決算科目＋補助科目コード＋税率区分」を条件に仕分データを検索する
    ''' </summary>
    ''' <param name="kamokuCode"></param>
    ''' <param name="hojoKamokuCode"></param>
    ''' <param name="zeiritsuKubun"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetShiwaleDenpyoList(ByVal kamokuCode As Integer, ByVal hojoKamokuCode As String, ByVal zeiritsuKubun As String) As CZaiShiwakeSearchKekkaInfoData

        ' A new search condition object is built for every drill-down. Nothing from earlier
        ' searches is reused.
        Dim sjInfo As New ZaiFw2SearchJyokenData

        '伝票日付：指定された期間（内訳表設定画面で指定した期間）
        sjInfo.DenpyoDateYearFrom = Me._rangeFromYear
        ' The date range fields come from the most recent ShowData call.
        sjInfo.DenpyoDateMonthFrom = Me._rangeFromMonth
        sjInfo.DenpyoDateDayFrom = Me._rangeFromDay
        sjInfo.DenpyoDateYearTo = Me._rangeToYear
        sjInfo.DenpyoDateMonthTo = Me._rangeToMonth
        sjInfo.DenpyoDateDayTo = Me._rangeToDay

        '科目コード＋補助科目コード：指定された科目（仮払消費税、仮受消費税、など）
        sjInfo.KariKamokuCodeFrom = kamokuCode
        ' The debit and credit sides each get a From and To that are the same single account and
        ' sub-account code.
        sjInfo.KariHojoCodeFrom = hojoKamokuCode
        sjInfo.KariKamokuCodeTo = kamokuCode
        sjInfo.KariHojoCodeTo = hojoKamokuCode
        sjInfo.KariRonriKbn = "0"

        sjInfo.KashiKamokuCodeFrom = kamokuCode
        sjInfo.KashiHojoCodeFrom = hojoKamokuCode
        sjInfo.KashiKamokuCodeTo = kamokuCode
        sjInfo.KashiHojoCodeTo = hojoKamokuCode
        sjInfo.KessanShiwakeKbn = "0"

        ' The remaining conditions are fixed values, so only the date range, account, sub-account
        ' and rate category change between calls.
        sjInfo.DenpyoNumberFrom = 0
        sjInfo.DenpyoNumberTo = 0
        sjInfo.KingakuFrom = Nothing
        sjInfo.KingakuTo = Nothing
        sjInfo.Tekiyo1 = String.Empty
        sjInfo.Tekiyo2 = String.Empty
        sjInfo.Tekiyo3 = String.Empty
        sjInfo.TekiyoRonriKbn = "0"
        sjInfo.BumonKariKashiKbn = "0"
        sjInfo.BumonCodeFrom = String.Empty
        sjInfo.BumonCodeTo = String.Empty

        sjInfo.InputKariKashiKbn = "0"
        sjInfo.InputMatchKbn = "0"
        sjInfo.InputKbn = String.Empty

        sjInfo.ZeiritsuKariKashiKbn = "0"
        sjInfo.ZeiritsuMatchKbn = "0"
        ' Either the row's recorded category or an empty string, depending on whether the column
        ' is in the avoid list.
        sjInfo.ZeiritsuKbn = zeiritsuKubun

        sjInfo.KazeiKariKashiKbn = "0"
        sjInfo.KazeiMatchKbn = "0"
        ' Fixed values, like the other flags in this block.
        sjInfo.KazeiKbnFrom = -1
        sjInfo.KazeiKbnTo = -1

        sjInfo.SeikyuKariKashiKbn = "0"
        sjInfo.SeikyuMatchKbn = "0"
        sjInfo.SeikyuKbn = String.Empty

        sjInfo.ZeikomiSanmanKbn = 0

        sjInfo.KakuninMarkNaibuID = 0
        sjInfo.FusenColorKbn = String.Empty
        sjInfo.FusenText = String.Empty
        sjInfo.NaibuTorihikiKbn = "0"
        sjInfo.DeleteKbn = "0"
        sjInfo.SortNumberKbn = "0"

        ' Calls the journal search service each time a cell drills down. The result is returned
        ' unfiltered, and DrillDownMeisaiSheet narrows it.
        Return New ZaiFw2DenpyoSearchLogicGW().ShiwakeSearch(Me.ParentFormUserContextData, sjInfo, False)
    End Function

    ''' <summary>
    ''' 課税対象シート_無視するドリルダウンカラムか判定し、有効なカラムの場合 True を返す
    ''' </summary>
    ''' <param name="columnIndex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValidDrillDownColumn(ByVal columnIndex As Integer) As Boolean
        ' Starts as valid and becomes invalid on the first match, so duplicate entries in the
        ' ignore list do no harm.
        Dim result As Boolean = True

        ' Reads the field directly, so the result reflects the latest
        ' AddIgnoreDrillDownMeisaiIndex call.
        For Each i As Integer In m_IgnoreDrillDownMeisaiColumnIndex
            If i = columnIndex Then
                result = False
                Exit For
            End If
        Next
        Return result
    End Function

    ''' <summary>
    ''' ドリルダウンを行わない値か判定し、有効な値の場合 True を返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValidDrillDownValue(ByVal cellValueString As String) As Boolean
        ' Valid unless the text equals one of the ignore strings exactly. String.Equals is ordinal
        ' and case-sensitive, so a cell with extra spaces counts as valid.
        Dim result As Boolean = True

        For Each s As String In IgnoreDrillDownCellValues
            If s.Equals(cellValueString) Then
                result = False
                Exit For
            End If
        Next
        Return result
    End Function

    ''' <summary>
    ''' カラム単位でアクティベートの可・不可を設定する
    ''' </summary>
    ''' <param name="columnIndex"></param>
    ''' <param name="canActivate"></param>
    ''' <remarks></remarks>
    Protected Sub SetMeisaiColumnActivate(ByVal columnIndex As Integer, ByVal canActivate As Boolean)
        ' Loops over MaxRows, so it only covers rows that exist now. Call it after ChangeMaxRow
        ' has set the final row count.
        For i As Integer = 0 To Me.TargetMeisaiSheet.MaxRows - 1
            ' The Disable flag is the reverse of canActivate.
            Me.TargetMeisaiSheet.SetCellInfo(columnIndex, i, GrapeCity.Win.ElTabelle.CellInfo.Disable, Not canActivate)
        Next
    End Sub

    ''' <summary>
    ''' 課税対象シート・内部シートの行数を変更する
    ''' </summary>
    ''' <param name="newRowCount"></param>
    ''' <remarks></remarks>
    Protected Sub ChangeMaxRow(ByVal newRowCount As Integer)

        ' A negative count is rejected before any state changes.
        If newRowCount < 0 Then
            Throw New ArgumentException("行数に負の値が指定されました。", "newRowCount")
        End If
        ' The rebuild starts from row 0's cells, so an empty sheet cannot be resized. After
        ' ChangeMaxRow(0) the sheet has no rows, and later calls throw here.
        If Me.TargetMeisaiSheet.Rows.Count = 0 Then
            Throw New ApplicationException("TargetMeisaiSheet の MaxRow が 0 の状態ではこのメソッドは使用出来ません。1 行以上の状態で呼び出して下さい。")
        End If
        ' The per-row lists are cleared so the subclass can register rows from index 0 again.
        ' ShowData also clears _zeiritsuKubun before BindData.
        _zeiritsuKubun.Clear()
        _kanjoKamokuCode.Clear()
        _KamokuKbn.Clear()
        _hojoKamokuCode.Clear()

        ' Zero rows empties the sheet and stops here, with no editor restore.
        If newRowCount = 0 Then
            Me.TargetMeisaiSheet.MaxRows = 0
            Return
        End If

        'Editorを取得したシートに戻す
        Me.TargetMeisaiSheet.MaxRows = 1

        'シートにEditorを戻す前に、保管しておいたシート情報を一度クリアする
        Dim clearRange As GrapeCity.Win.ElTabelle.Range = New GrapeCity.Win.ElTabelle.Range(0, 0, Me.TargetMeisaiSheet.Columns.Count - 1, 0)
        ' Clears values and formulas across every column of the single remaining row before it
        ' becomes the template for all rows.
        Me.TargetMeisaiSheet.Clear(clearRange, GrapeCity.Win.ElTabelle.DataTransferMode.FormulaValue)

        'Editorを配列から取り出して戻す
        Dim i As Integer = 0
        ' Captured once so the back-color test inside the loop does not re-read the property for
        ' each column.
        Dim lastColumnIndex As Integer = LastActiveMeisaiColumnIndex
        ' Walks the same column range that MyLoad cached, so i steps through
        ' _numericCellStyleArray in the same order. The column count must not change after Load.
        For column As Integer = TopActiveMeisaiColumnIndex To Me.TargetMeisaiSheet.Columns.Count - 3
            ' The numeric editor is put back because SetStringValue4NumericCell switches
            ' placeholder cells to a text editor, and row 0 may have held such a cell.
            Me.TargetMeisaiSheet.SetCellInfo(column, 0, GrapeCity.Win.ElTabelle.CellInfo.Editor, _numericCellStyleArray(i))
            Me.TargetMeisaiSheet.SetCellInfo(column, 0, GrapeCity.Win.ElTabelle.CellInfo.HorizontalAlignment, GrapeCity.Win.ElTabelle.AlignHorizontal.Right)
            ' The back color stops at LastActiveMeisaiColumnIndex, which is Count - 4. For 12
            ' columns, columns 3 to 9 get editors and alignment, but only columns 3 to 8 get the
            ' cached color.
            If (column <= lastColumnIndex) Then
                Me.TargetMeisaiSheet.SetCellInfo(column, 0, GrapeCity.Win.ElTabelle.CellInfo.BackColor, _numericCellBackColor)
            End If
            i += 1
        Next

        ' Row height is set while only the template row exists. The copies below then produce rows
        ' of the same shape.
        Me.TargetMeisaiSheet.Rows.SetAllRowsHeight(RowHeight)
        Me.TargetMeisaiSheet.MaxRows = newRowCount


        ' Copies the cleared template row into each new row with all attributes. For newRowCount
        ' 5, rows 1 to 4 receive row 0's editors, alignment and colors with empty values.
        For i = 1 To TargetMeisaiSheet.MaxRows - 1
            TargetMeisaiSheet.Copy(clearRange, New GrapeCity.Win.ElTabelle.Position(0, i), GrapeCity.Win.ElTabelle.DataTransferMode.All)
        Next
    End Sub

    ''' <summary>
    ''' 合計シート・行数変更
    ''' </summary>
    ''' <param name="newRowCount"></param>
    ''' <remarks></remarks>
    Protected Sub ChangeMaxGokeiRow(ByVal newRowCount As Integer)

        ' A negative count is rejected before the totals sheet changes.
        If newRowCount < 0 Then
            Throw New ArgumentException("行数に負の値が指定されました。", "newRowCount")
        End If

        Try
            'Editorを取得したシートに戻す
            Me.TargetGoukeiSheet.MaxRows = 1

            'シートにEditorを戻す前に、保管しておいたシート情報を一度クリアする
            Dim clearRange As GrapeCity.Win.ElTabelle.Range = New GrapeCity.Win.ElTabelle.Range(0, 0, Me.TargetGoukeiSheet.Columns.Count - 1, 0)
            ' Clears values and formulas of the totals template row. The totals sheet has no
            ' editors to put back.
            Me.TargetGoukeiSheet.Clear(clearRange, GrapeCity.Win.ElTabelle.DataTransferMode.FormulaValue)

            Me.TargetGoukeiSheet.Rows.SetAllRowsHeight(RowHeight)
            ' Zero is allowed here: the sheet ends with no rows and the copy loop does not run.
            Me.TargetGoukeiSheet.MaxRows = newRowCount

            For i As Integer = 1 To Me.TargetGoukeiSheet.MaxRows - 1
                ' Every totals row copies the template row's layout with empty values.
                Me.TargetGoukeiSheet.Copy(clearRange, New GrapeCity.Win.ElTabelle.Position(0, i), GrapeCity.Win.ElTabelle.DataTransferMode.All)
            Next
        Finally
            ' The cell state is reinitialised even if resizing fails part way through.
            Me.TargetGoukeiSheet.Controller.InitCell()
        End Try
    End Sub

    ''' <summary>
    ''' ハイフン-ライン文字列をセルに設定する
    ''' </summary>
    ''' <param name="columnIndex"></param>
    ''' <param name="rowIndex"></param>
    ''' <remarks></remarks>
    Private Sub SetHyphenMinusLine(ByVal columnIndex As Integer, ByVal rowIndex As Integer)
        ' Used for kubun 1 cells. The same string is in the drill-down ignore list, so such cells
        ' do not drill down.
        SetStringValue4NumericCell(columnIndex, rowIndex, IgnoreDrillDownValueHyphenMinusLine)
    End Sub

    ''' <summary>
    ''' アスタリスク*ライン文字列をセルに設定する
    ''' </summary>
    ''' <param name="columnIndex"></param>
    ''' <param name="rowIndex"></param>
    ''' <remarks></remarks>
    Private Sub SetAsteriskLine(ByVal columnIndex As Integer, ByVal rowIndex As Integer)
        ' Used for kubun 2 cells, which are also excluded from drill-down.
        SetStringValue4NumericCell(columnIndex, rowIndex, IgnoreDrilDownValueAsteriskLine)
    End Sub

    ''' <summary>
    ''' 数字入力セルに文字列を設定する
    ''' </summary>
    ''' <param name="columnIndex"></param>
    ''' <param name="rowIndex"></param>
    ''' <param name="value"></param>
    ''' <remarks></remarks>
    Private Sub SetStringValue4NumericCell(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal value As String)
        'セルのタイプがNumeric-Editorだとマイナス値の場合にマイナスアスタリスクの表示色が変わるため、一旦文字列に変更する
        Me.TargetMeisaiSheet.SetCellInfo(columnIndex, rowIndex, GrapeCity.Win.ElTabelle.CellInfo.Editor, _stringCellStyle)
        ' Right alignment keeps the placeholder line lined up with the numeric cells next to it.
        Me.TargetMeisaiSheet.SetCellInfo(columnIndex, rowIndex, GrapeCity.Win.ElTabelle.CellInfo.HorizontalAlignment, GrapeCity.Win.ElTabelle.AlignHorizontal.Right)
        ' The placeholder is stored as the cell's DB value, which is what GetDBValue returns to
        ' the mouse-move and drill-down checks.
        Me.TargetMeisaiSheet.SetDBValue(New GrapeCity.Win.ElTabelle.Position(columnIndex, rowIndex), value, False, False, "オーバーフローが発生しました。")
    End Sub

    ''' <summary>
    ''' 税率と軽減指定に応じた表示文字列を生成する
    ''' </summary>
    ''' <param name="zeiRitsuDataColumnValue">課税対象明細や合計項目C5別表のzeiritsu列の値</param>
    ''' <param name="isReducedTax">軽減指定フラグ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function CreateZeiRitsuString(ByVal zeiRitsuDataColumnValue As Object, ByVal isReducedTax As Boolean) As String
        ' Adds "軽" when reduced, then the rate in "#.##" format and "%". 8 reduced gives "軽8%",
        ' and 6.3 gives "6.3%". A rate of 0 gives just "%", because "#.##" prints no digits for
        ' zero.
        Return String.Format("{0}{1:#.##}%", If(isReducedTax, "軽", ""), Framework.Library.NullReplace.NDec(zeiRitsuDataColumnValue))
    End Function

    ''' <summary>
    ''' 税率と軽減指定に応じた表示文字列を生成する
    ''' </summary>
    ''' <param name="zeiRitsuDataColumnValue">課税対象明細や合計項目C5別表のzeiritsu列の値</param>
    ''' <param name="zeiRitsuKbnDataColumnValue">税率区分</param>
    ''' <param name="isReducedTax">軽減指定フラグ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function CreateZeiRitsuString(ByVal zeiRitsuDataColumnValue As Object, ByVal zeiRitsuKbnDataColumnValue As Object, ByVal isReducedTax As Boolean) As String
        ' The category value is compared as a string with NyuryokuKubunZeiGai, a protected field
        ' that subclasses can change. On a match the rate cell shows "---" instead of a
        ' percentage.
        If NyuryokuKubunZeiGai.Equals(Framework.Library.NullReplace.NStr(zeiRitsuKbnDataColumnValue)) Then
            Return "---"
        Else
            Return CreateZeiRitsuString(zeiRitsuDataColumnValue, isReducedTax)
        End If
    End Function

    ''' <summary>
    ''' 課税対象_科目名称行の設定を行う
    ''' </summary>
    ''' <param name="rowIndex"></param>
    ''' <param name="hyojoMei"></param>
    ''' <param name="hyojiCode"></param>
    ''' <param name="kanjoKamokuCode"></param>
    ''' <param name="hojoKamokuCode"></param>
    ''' <param name="kamokuKbn"></param>
    ''' <remarks></remarks>
    Protected Sub SetMeisaiKamokuValue(ByVal rowIndex As Integer, ByVal hyojoMei As String, ByVal hyojiCode As String, ByVal kanjoKamokuCode As Integer, ByVal hojoKamokuCode As String, ByVal kamokuKbn As String)
        ' Inserting at rowIndex requires rowIndex to be at most the list count, otherwise
        ' ArgumentOutOfRangeException. Inserting at an existing index shifts later rows' entries,
        ' so rows must be registered once each, in order.
        _kanjoKamokuCode.Insert(rowIndex, kanjoKamokuCode)
        _hojoKamokuCode.Insert(rowIndex, hojoKamokuCode)
        _KamokuKbn.Insert(rowIndex, kamokuKbn)

        'それとあわせて課税対象シートの科目名称列も更新する
        If KamokuKbnKanjoKamoku.Equals(kamokuKbn) Then

            ' 科目区分「親科目」の場合（親科目行）

            SetMeisaiRowVisible(rowIndex, True)
            ' Parent rows stay visible and show the name unchanged.
            SetMeisaiCellValue(MeisaiColumnIndex.KamokuMei, rowIndex, hyojoMei)

        Else

            ' 科目区分「補助科目」の場合

            SetMeisaiRowVisible(rowIndex, False)
            ' Every kind other than KamokuKbnKanjoKamoku is treated as a sub-account row. It
            ' starts hidden and is tinted with CellBackColorHojoKamokuRow from column 0 to the
            ' last active column.
            SetMeisaiRowBackColor(rowIndex, CellBackColorHojoKamokuRow)
            ' A non-empty sub-account name gets the "－" prefix, and an empty name stays empty.
            SetMeisaiCellValue(MeisaiColumnIndex.KamokuMei, rowIndex, IIf(String.Empty.Equals(hyojoMei), String.Empty, String.Format("{0}{1}", "－", hyojoMei)))

        End If

        'それとあわせて課税対象シートの科目コード列も更新する
        SetMeisaiCellValue(MeisaiColumnIndex.KamokuCode, rowIndex, hyojiCode)
    End Sub

    ''' <summary>
    ''' 課税対象_税率行の設定を行う
    ''' </summary>
    ''' <param name="rowIndex">税率の表示を行う行インデックス</param>
    ''' <param name="zeiRitsuDataColumnValue">課税対象シートの税率データを取得している課税対象明細より取り出した列の値</param>
    ''' <param name="zeiRitsuKubunDataColumnValue">課税対象シートの税率データを取得している課税対象明細より取り出した列の値</param>
    ''' <param name="isReducedTax">軽減指定フラグ</param>
    ''' <remarks></remarks>
    Protected Sub SetMeisaiZeiritsuValue(ByVal rowIndex As Integer, _
                                         ByVal zeiRitsuDataColumnValue As Object, _
                                         ByVal zeiRitsuKubunDataColumnValue As Object, _
                                         ByVal isReducedTax As Boolean)
        ' The display text goes to the ZeiRitsu column. A category equal to NyuryokuKubunZeiGai
        ' shows "---" instead of the rate.
        Me.TargetMeisaiSheet(MeisaiColumnIndex.ZeiRitsu, rowIndex).Value = CreateZeiRitsuString(zeiRitsuDataColumnValue, zeiRitsuKubunDataColumnValue, isReducedTax)

        ' This list is filled separately from the three account lists. Every row must pass through
        ' both setters before drill-down or the date filter reads it.
        _zeiritsuKubun.Insert(rowIndex, Convert.ToString(zeiRitsuKubunDataColumnValue))
    End Sub

    ''' <summary>
    ''' 課税対象_セルに金額を設定する（0 以外の場合のみ）
    ''' </summary>
    ''' <param name="columnIndex">金額の表示を行う列インデックス</param>
    ''' <param name="rowIndex">金額の表示を行う行インデックス</param>
    ''' <param name="kubunDataColumnValue">データテーブル値（区分1,2の時にラインをセット）</param>
    ''' <param name="kingakuDataColumnValue">データテーブル値（金額）</param>
    ''' <remarks></remarks>
    Private Sub SetMeisaiCellKingaku(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal kubunDataColumnValue As Object, ByVal kingakuDataColumnValue As Object)

        ' Kubun 1 writes the dash line and kubun 2 the asterisk line. Any other kubun writes the
        ' amount converted by NDec, whatever its value.
        Select Case Framework.Library.NullReplace.NInt(kubunDataColumnValue)
            Case 1
                'データテーブル値区分が1の場合、ハイフンラインセット
                SetHyphenMinusLine(columnIndex, rowIndex)
            Case 2
                'データテーブル値区分が2の場合、アスタリスクラインセット
                SetAsteriskLine(columnIndex, rowIndex)
            Case Else
                'それ以外は金額セット
                Me.TargetMeisaiSheet(columnIndex, rowIndex).Value = Framework.Library.NullReplace.NDec(kingakuDataColumnValue)
        End Select

    End Sub

    ''' <summary>
    ''' 課税対象_セルに金額を設定する（0 以外の場合のみ）
    ''' </summary>
    ''' <param name="columnIndex">金額の表示を行う列インデックス</param>
    ''' <param name="rowIndex">金額の表示を行う行インデックス</param>
    ''' <param name="kingakuDataColumnValue">データテーブル値（金額）</param>
    ''' <remarks></remarks>
    Protected Sub SetMeisaiCellKingakuValue(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal kingakuDataColumnValue As Object)
        ' Writes the value as given, with no placeholder handling and no conversion.
        Me.TargetMeisaiSheet(columnIndex, rowIndex).Value = kingakuDataColumnValue
    End Sub

    ''' <summary>
    ''' 課税対象_セルに金額を設定する（0 以外の場合のみ）
    ''' </summary>
    ''' <param name="columnIndex">金額の表示を行う列インデックス</param>
    ''' <param name="rowIndex">金額の表示を行う行インデックス</param>
    ''' <param name="kubunDataColumnValue">データテーブル値（区分1,2の時にラインをセット）</param>
    ''' <param name="kingakuDataColumnValue">データテーブル値（金額）</param>
    ''' <remarks></remarks>
    Protected Sub SetMeisaiCellKingakuValue(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal kubunDataColumnValue As Object, ByVal kingakuDataColumnValue As Object)
        ' Same behaviour as SetMeisaiCellGoukeiKingakuValue: both pass through to
        ' SetMeisaiCellKingaku.
        SetMeisaiCellKingaku(columnIndex, rowIndex, kubunDataColumnValue, kingakuDataColumnValue)
    End Sub

    ''' <summary>
    ''' 課税対象_セルに合計金額を設定する（0 以外の場合のみ）
    ''' </summary>
    ''' <param name="columnIndex">金額の表示を行う列インデックス</param>
    ''' <param name="rowIndex">金額の表示を行う行インデックス</param>
    ''' <param name="kubunDataColumnValue">データテーブル値（区分1,2の時にラインをセット）</param>
    ''' <param name="kingakuDataColumnValue">データテーブル値（金額）</param>
    ''' <remarks></remarks>
    Protected Sub SetMeisaiCellGoukeiKingakuValue(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal kubunDataColumnValue As Object, ByVal kingakuDataColumnValue As Object)
        ' Shares the kubun-based placeholder logic with SetMeisaiCellKingakuValue.
        SetMeisaiCellKingaku(columnIndex, rowIndex, kubunDataColumnValue, kingakuDataColumnValue)
    End Sub

    ''' <summary>
    ''' 課税対象_セルに値を設定する
    ''' </summary>
    ''' <param name="columnIndex">値の表示を行う列インデックス</param>
    ''' <param name="rowIndex">値の表示を行う行インデックス</param>
    ''' <param name="value">値</param>
    ''' <remarks></remarks>
    Protected Sub SetMeisaiCellValue(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal value As Object)
        ' Writes the value directly into the detail cell. Subclasses use it for the label columns
        ' through MeisaiColumnIndex.
        Me.TargetMeisaiSheet(columnIndex, rowIndex).Value = value
    End Sub

    ''' <summary>
    ''' 合計_金額合計セルに金額を設定する
    ''' </summary>
    ''' <param name="columnIndex">金額の表示を行う列インデックス</param>
    ''' <param name="rowIndex">金額の表示を行う行インデックス</param>
    ''' <param name="kingakuDataColumnValue">データテーブルの金額の値</param>
    ''' <remarks></remarks>
    Protected Sub SetGoukeiKingakuGoukeiCellValue(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal kingakuDataColumnValue As Object)
        ' Writes straight into a totals cell with no placeholder handling.
        Me.TargetGoukeiSheet(columnIndex, rowIndex).Value = kingakuDataColumnValue
    End Sub

    ''' <summary>
    ''' 合計_名称行の設定を行う
    ''' </summary>
    ''' <param name="rowIndex"></param>
    ''' <param name="zeiRitsuDataColumnValue"></param>
    ''' <param name="isReducedTax">軽減指定フラグ</param>
    ''' <remarks></remarks>
    Protected Sub SetGoukeiNameValue(ByVal rowIndex As Integer, ByVal zeiRitsuDataColumnValue As Object, ByVal isReducedTax As Object)
        '名称合計列（列番号=0)に値を設定する
        If Not zeiRitsuDataColumnValue Is Nothing Then
            ' A value such as 8 with the reduced flag produces "軽減税率8%税率分合計". CBool throws if
            ' isReducedTax cannot be converted. DBNull is not Nothing, so it takes this branch
            ' rather than "合計金額".
            Me.TargetGoukeiSheet(GoukeiColumnIndex.KoumokuMei, rowIndex).Value = String.Format("{0}{1:#.##}%税率分合計", If(CBool(isReducedTax), "軽減税率", ""), Framework.Library.NullReplace.NDec(zeiRitsuDataColumnValue))
        Else
            ' zeiRitsuDataColumnValue がない場合
            Me.TargetGoukeiSheet(GoukeiColumnIndex.KoumokuMei, rowIndex).Value = "合計金額"
        End If
    End Sub

    ''' <summary>
    ''' 合計_税率行の設定を行う
    ''' </summary>
    ''' <param name="rowIndex">税率の表示を行う行インデックス</param>
    ''' <param name="zeiRitsuDataColumnValue">合計項目C5別表の税率データを取得している合計項目C5別表より取り出した列の値</param>
    ''' <param name="isReducedTax">軽減指定フラグ</param>
    ''' <remarks></remarks>
    Protected Sub SetGoukeiZeiritsuValue(ByVal rowIndex As Integer, _
                                         ByVal zeiRitsuDataColumnValue As Object, _
                                         ByVal isReducedTax As Boolean)
        ' Uses the two-argument CreateZeiRitsuString, so unlike detail rows no rate category can
        ' turn the text into "---".
        Me.TargetGoukeiSheet(MeisaiColumnIndex.ZeiRitsu, rowIndex).Value = CreateZeiRitsuString(zeiRitsuDataColumnValue, isReducedTax)
    End Sub

    ''' <summary>
    ''' オーバーライド可能なクリア処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overridable Sub ClearMeisaiSheet()
        ' Clears values and formulas over the whole detail sheet. Row count, formatting and the
        ' per-row lists stay as they are.
        Me.TargetMeisaiSheet.Clear(New GrapeCity.Win.ElTabelle.Range(0, 0, Me.TargetMeisaiSheet.Columns.Count - 1, Me.TargetMeisaiSheet.Rows.Count - 1), GrapeCity.Win.ElTabelle.DataTransferMode.FormulaValue)
    End Sub

    ''' <summary>
    ''' 課税対象シートから科目コードを取り出す
    ''' </summary>
    ''' <param name="rowIndex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function GetMeisaiKamokuCode(ByVal rowIndex As Integer) As Integer
        ' Reads the per-row list, not the sheet. A row that was never registered throws
        ' ArgumentOutOfRangeException.
        Return Convert.ToInt32(_kanjoKamokuCode(rowIndex))
    End Function

    ''' <summary>
    ''' 課税対象シートから補助科目コードを取り出す
    ''' </summary>
    ''' <param name="rowIndex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function GetMeisaiHojoKamokuCode(ByVal rowIndex As Integer) As String
        ' Convert.ToString turns a stored Nothing into an empty string.
        Return Convert.ToString(_hojoKamokuCode(rowIndex))
    End Function

    ''' <summary>
    ''' 課税対象シートから税率区分を取り出す
    ''' </summary>
    ''' <param name="rowIndex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetMeisaiZeiritsuKubun(ByVal rowIndex As Integer) As String
        ' The category recorded by SetMeisaiZeiritsuValue for that row.
        Return Convert.ToString(_zeiritsuKubun(rowIndex))
    End Function

    ''' <summary>
    ''' 補助科目行かどうかを返す
    ''' </summary>
    ''' <param name="rowIndex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsHojoMeisaiRow(ByVal rowIndex As Integer) As Boolean
        ' Only rows whose recorded kind equals KamokuKbnHojoKamoku count as sub-account rows. Any
        ' other value counts as a parent row.
        Return KamokuKbnHojoKamoku.Equals(_KamokuKbn(rowIndex))
    End Function

    ''' <summary>
    ''' 課税対象シートから伝票日付のフィルター条件文字列を取得する
    ''' </summary>
    ''' <param name="rowIndex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function GetMeisaiHidukeFilterString(ByVal rowIndex As Integer) As String
        ' Returns a DataTable filter on DenpyoDate for the row's tax-rate period, for use in
        ' GetDrillDownFilterExpression.
        Dim result As String = String.Empty
        ' The rate master is loaded from the service on first use and then kept for the life of
        ' the control.
        If _zeiritsuData Is Nothing Then
            _zeiritsuData = New ZaiFwZeiritsuLogicGW().GetZeiritsuData(Me.ParentFormUserContextData)
        End If

        ' Rate master rows whose ZeiritsuKbn equals the row's category, sorted by start date, so
        ' rows(0) is the earliest period.
        Dim rows() As ZaiZeiritsuData.M_ZaiZeiritsuRow = _zeiritsuData.M_ZaiZeiritsu.Select(String.Format("ZeiritsuKbn = '{0}'", GetMeisaiZeiritsuKubun(rowIndex)), "ZeiritsuTekiyoKikanFrom ASC")
        If 1 <= rows.Length Then
            '軽減は検索しない
            If rows(0).IsReducedTax Then
                ' A reduced rate gives "0=1", which no row satisfies, so the drill-down returns no
                ' entries.
                result = "0=1"
            Else
                ' Produces "'F' <= DenpyoDate AND DenpyoDate <= 'T'", with F and T as the first
                ' matching period's start and end in short-date format.
                result = String.Format("'{1:d}' <= {0} AND {0} <= '{2:d}'", FilterColumnDenpyoDate, rows(0).ZeiritsuTekiyoKikanFrom, rows(0).ZeiritsuTekiyoKikanTo)
            End If
        Else
            ' With no matching master row, the period runs from the fiscal start date in the user
            ' context to the date that GetZeiritsuValidDate returns for the stored KiKubun.
            result = String.Format("'{1:d}' <= {0} AND {0} <= '{2:d}'", FilterColumnDenpyoDate, Me.ParentFormUserContextData.Komonsaki.FromJigyoNendo, ZaiFwUIUtil.GetZeiritsuValidDate(Me.ParentFormUserContextData, _rangeKiKubun))
        End If

        Return result
    End Function

    ''' <summary>
    ''' フィルター文字列作成
    ''' </summary>
    ''' <param name="string0"></param>
    ''' <param name="string1"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function AppendFilterString(ByVal string0 As String, ByVal string1 As String) As String
        ' An empty second part returns the first part unchanged. For example, ("A=1", "B=2") gives
        ' "A=1 AND B=2".
        If String.Empty.Equals(string1) Then
            Return string0
        Else
            Return string0 & " AND " & string1
        End If
    End Function

#Region "プロパティキャッシュ"

    ''' <summary>
    ''' Text editor cloned from cell (0,0) at Load. SetStringValue4NumericCell uses it for
    ''' placeholder lines.
    ''' </summary>
    Dim _stringCellStyle As GrapeCity.Win.ElTabelle.Editors.TextEditor
    ''' <summary>
    ''' Numeric editors cloned from row 0 at Load, one for each column from
    ''' TopActiveMeisaiColumnIndex to Count - 3.
    ''' </summary>
    Dim _numericCellStyleArray As GrapeCity.Win.ElTabelle.Editors.NumberEditor()
    ''' <summary>
    ''' Back color of the first numeric cell at Load, reapplied by ChangeMaxRow.
    ''' </summary>
    Dim _numericCellBackColor As Color

    ''' <summary>
    ''' Search date range from the last ShowData call, read by GetShiwaleDenpyoList.
    ''' </summary>
    Dim _rangeFromYear As Integer
    Dim _rangeFromMonth As Integer
    Dim _rangeFromDay As Integer
    Dim _rangeToYear As Integer
    Dim _rangeToMonth As Integer
    Dim _rangeToDay As Integer
    ''' <summary>
    ''' Stored by ShowData for the fallback end date in GetMeisaiHidukeFilterString.
    ''' </summary>
    Dim _rangeKiKubun As ZaiFwConst.KiKbn

    ''' <summary>
    ''' Rate master, loaded on first use by GetMeisaiHidukeFilterString.
    ''' </summary>
    Dim _zeiritsuData As ZaiZeiritsuData

#End Region

#Region "データ表示の実装"

    ''' <summary>
    ''' 内訳表の各シートに適切なデータをバインドする。
    ''' </summary>
    ''' <param name="headerData"></param>
    ''' <param name="meisaiData"></param>
    ''' <param name="goukeiData"></param>
    ''' <param name="rangeFromYear"></param>
    ''' <param name="rangeFromMonth"></param>
    ''' <param name="rangeFromDay"></param>
    ''' <param name="rangeToYear"></param>
    ''' <param name="rangeToMonth"></param>
    ''' <param name="rangeToDay"></param>
    ''' <remarks></remarks>
    Public Sub ShowData(ByVal headerData As DataTable, ByVal meisaiData As DataTable, ByVal goukeiData As DataTable, ByVal rangeFromYear As Integer, ByVal rangeFromMonth As Integer, ByVal rangeFromDay As Integer, ByVal rangeToYear As Integer, ByVal rangeToMonth As Integer, ByVal rangeToDay As Integer, ByVal rangeKiKubn As ZaiFwConst.KiKbn)

        ' With no detail table the sheets, stored range and cursor are left as they were, and
        ' BindData is not called.
        If meisaiData Is Nothing Then
            Return
        End If

        ' An empty detail table returns early in the same way.
        If meisaiData.Rows.Count = 0 Then
            Return
        End If

        ' The range is stored before binding so any drill-down after this call searches the new
        ' period.
        Me._rangeFromYear = rangeFromYear
        Me._rangeFromMonth = rangeFromMonth
        Me._rangeFromDay = rangeFromDay
        Me._rangeToYear = rangeToYear
        Me._rangeToMonth = rangeToMonth
        Me._rangeToDay = rangeToDay
        Me._rangeKiKubun = rangeKiKubn

        Try
            ' Layout and redraw are suspended so that the many per-cell writes in BindData do not
            ' repaint each time.
            Me.SuspendLayout()
            ' SetMeisaiZeiritsuValue inserts by row index, so the list must start empty. The three
            ' account lists are cleared by ChangeMaxRow.
            _zeiritsuKubun.Clear()
            ' The detail grid's redraw is switched directly on dgdKazeiList.
            Me.dgdKazeiList.Redraw = False
            Me.TargetGoukeiSheet.Redraw = False

            ' 課税対象、合計にデータをバインドする
            BindData(headerData, meisaiData, goukeiData)

            ' シートの表示を初期化し、先頭行をレイアウトする
            Me.TargetMeisaiSheet.Controller.InitCell()
            ' Totals row headers are blanked after binding, because only the detail sheet uses
            ' expand captions.
            SetGoukeiRowHeadersCaption()
            ' Places the cursor on the first active cell, or does nothing if binding left no rows.
            SetTopPosition()

            ' Must run after BindData, which hides sub-account rows, so the end-of-sheet check in
            ' the key handler uses the last visible row.
            ResetMeisaiVisibleRowPosition()

        Finally
            ' Redraw and layout are restored even if BindData throws. The exception itself still
            ' reaches the caller.
            Me.dgdKazeiList.Redraw = True
            Me.TargetGoukeiSheet.Redraw = True
            Me.ResumeLayout()
        End Try
    End Sub

#End Region

#Region "最下段行の高さによる高さ設定"

    ''' <summary>
    ''' 最下段行の高さによる高さ設定
    ''' </summary>
    ''' <param name="pnlHeight"></param>
    ''' <remarks></remarks>
    Public Sub SetLayout(ByVal pnlHeight As Integer)
        ' Sizes the two grids so the totals grid sits at the bottom of a panel of the given height
        ' and the detail grid fills the space above it.
        Try
            Me.SuspendLayout()
            ' The totals grid's top is pnlHeight minus rows × 20 minus 21 minus 6. With 3 totals
            ' rows and pnlHeight 400 it sits at 313. ChangeMaxGokeiRow should run first so MaxRows
            ' is final.
            Me.dgdGokeiList.Location = New System.Drawing.Point(Me.dgdGokeiList.Location.X, (pnlHeight - ((Me.TargetGoukeiSheet.MaxRows) * RowHeight) - 21 - 6))
            ' The height is rows × 20 + 21, so 81 for 3 rows. The detail grid then ends 1 pixel
            ' above the totals grid's top.
            Me.dgdGokeiList.Size = New System.Drawing.Size(Me.dgdGokeiList.Size.Width, (((Me.TargetGoukeiSheet.MaxRows) * RowHeight) + 21))
            ' 課税対象シートの下端を合計シートの上端に合わせる
            Me.dgdKazeiList.Size = New System.Drawing.Size(Me.dgdKazeiList.Size.Width, (Me.dgdGokeiList.Location.Y - Me.dgdKazeiList.Location.Y - 1))

        Finally
            Me.ResumeLayout()
        End Try
    End Sub

#End Region

#Region "すべてのシートとすべての内訳表で共通の行処理のコーディング"

#Region "行見出しの扱い"

    ''' <summary>
    ''' 課税対象_行ヘッダーにキャプションを設定する
    ''' </summary>
    ''' <param name="rowIndex">キャプションを設定するインデックス</param>
    ''' <param name="canExpand">階層の展開を示す場合 True / 階層を表示していることを示す場合 False</param>
    ''' <remarks></remarks>
    Protected Sub SetMeisaiRowHeaderCaption(ByVal rowIndex As Integer, ByVal canExpand As Boolean)
        'trueの時（階層がさらにある時）、「＋」を表示
        If canExpand Then
            ' True shows the expand mark and False clears the caption. The collapse mark is only
            ' set by MeisaiVisibleControl.
            SetMeisaiRowHeaderCaption(rowIndex, CaptionCanExpand)
        Else
            'falseの時（階層がない時）、キャプションを消去する
            SetMeisaiRowHeaderCaption(rowIndex, CaptionNormal)
        End If
    End Sub

    ''' <summary>
    ''' 課税対象_行ヘッダにキャプションを設定する
    ''' </summary>
    ''' <param name="rowIndex">キャプションを設定する行インデックス</param>
    ''' <param name="capition"></param>
    ''' <remarks></remarks>
    Private Sub SetMeisaiRowHeaderCaption(ByVal rowIndex As Integer, ByVal capition As String)
        ' Writes the caption of the first row header column for that row.
        Me.TargetMeisaiSheet.RowHeaders(0, rowIndex).Caption = capition
    End Sub

    ''' <summary>
    ''' 合計シートの行ヘッダーをブランクにする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetGoukeiRowHeadersCaption()
        ' Keeps the caller's Redraw setting and restores it in Finally, so this works both inside
        ' ShowData and on its own.
        Dim tmpProperty As Boolean = Me.TargetGoukeiSheet.Redraw
        Try
            Me.TargetGoukeiSheet.Redraw = False
            For i As Integer = 0 To Me.TargetGoukeiSheet.Rows.Count - 1

                ' Every totals row header is cleared.
                Me.TargetGoukeiSheet.RowHeaders(0, i).Caption = CaptionNormal

            Next
        Finally
            Me.TargetGoukeiSheet.Redraw = tmpProperty
        End Try
    End Sub

#End Region

#Region "行の表示・非表示処理"
    ''' <summary>
    ''' 課税対象_指定行インデックスの表示・非表示を設定する
    ''' </summary>
    ''' <param name="rowIndex">表示非表示を実施する行</param>
    ''' <param name="visible">True=表示 / False=非表示</param>
    ''' <remarks></remarks>
    Private Sub SetMeisaiRowVisible(ByVal rowIndex As Integer, ByVal visible As Boolean)
        ' Hidden is the reverse of the visible flag.
        Me.TargetMeisaiSheet.Rows(rowIndex).Hidden = Not visible
    End Sub

    ''' <summary>
    ''' 課税対象_指定行インデックスの背景色を設定する
    ''' </summary>
    ''' <param name="rowIndex">背景色をセットする行インデックス</param>
    ''' <param name="backgroundColor">設定する背景色</param>
    ''' <remarks></remarks>
    Private Sub SetMeisaiRowBackColor(ByVal rowIndex As Integer, ByVal backgroundColor As Color)
        ' Colors columns 0 to LastActiveMeisaiColumnIndex of the row. Columns to the right keep
        ' their own color.
        Me.TargetMeisaiSheet.SetCellInfo(New GrapeCity.Win.ElTabelle.Range(0, rowIndex, LastActiveMeisaiColumnIndex, rowIndex), GrapeCity.Win.ElTabelle.CellInfo.BackColor, backgroundColor)
    End Sub

    ''' <summary>
    ''' 課税対象_最初のカーソル位置の再設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResetMeisaiVisibleRowPosition()
        ' Scans from the bottom row up and stops at the first row that is not hidden.
        For i1 As Integer = Me.TargetMeisaiSheet.Rows.Count - 1 To 0 Step -1
            ' シートのデフォルトの表示非表示メソッドからは、カーソルが遷移する行の表示非表示が判定出来ないため
            ' 最下段から最上行にチェックしていき、表示されている行がある場合、その行を最終アクティブ行としている
            If Me.TargetMeisaiSheet.Rows(i1).Hidden = False Then
                ' If every row is hidden, the field keeps its previous value.
                m_lastActiveMeisaiRowIndex = i1
                Exit For
            End If
        Next
    End Sub
#End Region

#Region "共通の行処理のコーディング"
    ''' <summary>
    ''' 課税対象_ドリルダウン
    ''' </summary>
    ''' <param name="row">行インデックス</param>
    ''' <param name="column">列インデックス</param>
    ''' <remarks></remarks>
    Private Sub DoDrillDown(ByVal row As Integer, ByVal column As Integer)
        'ドリルダウン無視対象カラムは処理を行わない
        If Not IsValidDrillDownColumn(column) Then
            ' Label columns and any added ignore columns never drill down.
            Return
        End If

        'ドリルダウン無視対象値は処理を行わない
        If Not IsValidDrillDownValue(Convert.ToString(Me.TargetMeisaiSheet.GetDBValue(New GrapeCity.Win.ElTabelle.Position(column, row)))) Then
            ' Placeholder cells never drill down. Together these two checks match the hand-cursor
            ' test in the mouse-move handler.
            Return
        End If

        '課税対象シート
        DrillDownMeisaiSheet(column, row)

    End Sub
    ''' <summary>
    ''' 課税対象_指定された行の階層表示の開き・閉じを行う
    ''' </summary>
    ''' <param name="rowindex">イベントを発生させたcell.row</param>
    ''' <remarks></remarks>
    Private Sub MeisaiVisibleControl(ByVal rowindex As Integer, _
                                     Optional ByVal visibleMode As String = "")
        ' The current Redraw setting is saved so Finally can restore it, including after the early
        ' Exit Sub paths.
        Dim tmpProperty As Boolean = Me.dgdKazeiList.Redraw
        Dim kamokucode As Integer
        Try
            Me.dgdKazeiList.Redraw = False

            Dim startrow As Integer = rowindex
            ' The row's caption decides the action: "＋" can expand, "－" can collapse, and anything
            ' else is left alone.
            Dim cellCaption As String = Me.TargetMeisaiSheet.RowHeaders(0, startrow).Caption
            Dim newCellCaption As String = String.Empty
            Dim newHidden As Boolean = True

            ' An expandable row reacts to no mode or "+". A "-" key on it does nothing.
            If CaptionCanExpand.Equals(cellCaption) Then
                If visibleMode = CaptionNormal OrElse visibleMode = "+" Then
                    newCellCaption = CaptionHasExpanded
                    ' newHidden is passed to SetMeisaiRowVisible as the visible flag, so True here
                    ' shows the sub-account rows, and the caption becomes "－".
                    newHidden = True
                Else
                    ' Exit Sub still runs Finally, so Redraw is restored.
                    Exit Sub
                End If
            ElseIf CaptionHasExpanded.Equals(cellCaption) Then
                ' An expanded row reacts to no mode or "-", and collapsing hides its sub-account
                ' rows again.
                If visibleMode = CaptionNormal OrElse visibleMode = "-" Then
                    newCellCaption = CaptionCanExpand
                    ' False hides the sub-account rows, and the caption goes back to "＋".
                    newHidden = False
                Else
                    Exit Sub
                End If
            Else
                ' 上記の処理対象外は処理を終える
                Exit Sub

            End If

            'カーソルをセットする
            SetNewPosition(New GrapeCity.Win.ElTabelle.Position(TopActiveMeisaiColumnIndex, startrow))
            ' The run of rows to toggle is found by this parent account code from the per-row
            ' list.
            kamokucode = GetMeisaiKamokuCode(startrow)

            ' Walks down from the next row and stops at the first row with a different account
            ' code. For a parent at row 4 with code 100, rows 5 to 7 with code 100 and row 8 with
            ' 200, rows 5 to 7 are toggled.
            For i As Integer = startrow + 1 To Me.TargetMeisaiSheet.Rows.Count - 1
                If kamokucode <> GetMeisaiKamokuCode(i) Then
                    Exit For
                End If

                ' Only sub-account rows inside the run change visibility. Any other row with the
                ' same code is left as it is.
                If IsHojoMeisaiRow(i) Then
                    SetMeisaiRowVisible(i, newHidden)
                End If
            Next

            ' The caption is flipped after the rows change, so the next click reverses this
            ' action.
            SetMeisaiRowHeaderCaption(startrow, newCellCaption)

            ' 最終アクティブ行を再設定する
            ResetMeisaiVisibleRowPosition()

        Catch ex As Exception
            ' Rethrows with the original stack. The header-click and key handlers show the
            ' message.
            Throw
        Finally
            ' Restores the grid's previous Redraw setting, whether the toggle finished, exited
            ' early or failed.
            Me.dgdKazeiList.Redraw = tmpProperty
        End Try

    End Sub

#End Region

#End Region

#End Region

End Class
