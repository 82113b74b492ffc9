' Declares a settings form built on the framework's base form, holding its controls, constants and
' working state. There are six WorkBook grids and six tab pages, numbered 0 to 5, along with a tab
' control and its shared-controls page. It also holds a list with delete and delete-all buttons,
' and a pair of radio buttons in a panel. The constants cover bracket characters, message keys and
' screen titles. The constructor runs InitializeComponent, and Dispose releases the component
' container before handing off to the base form.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class frmZaiSpChohyobetsuGenponSettei
    Inherits Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only for an explicit Dispose call, so managed components are
        ' released then and not from a finalizer; components stays Nothing when no container was
        ' created, and the check avoids a NullReferenceException.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs whether or not the container existed, so the base form always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles attach to these controls; each field is
    ''' Nothing until it is assigned.
    ''' </summary>
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents gpbInyoKamoku As Framework.UI.JalnorexGroupBox
    Friend WithEvents lstInyoKamoku As Framework.UI.JalnorexList
    Friend WithEvents btnDelete As Framework.UI.JalnorexButton
    Friend WithEvents btnAllDelete As Framework.UI.JalnorexButton
    ''' <summary>
    ''' The grid suffixes 0 to 5 pair with the tab pages mstChohyoInyoKamoku0 to
    ''' mstChohyoInyoKamoku5 by number; only sheets 0 and 5 are declared here as fields.
    ''' </summary>
    Friend WithEvents dgdChohyoInyoKamoku0 As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents dgdChohyoInyoKamoku1 As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents dgdChohyoInyoKamoku2 As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents dgdChohyoInyoKamoku3 As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents dgdChohyoInyoKamoku4 As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents dgdChohyoInyoKamoku5 As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtChohyoInyoKamoku5 As Framework.UI.JalnorexSheetEx
    Friend WithEvents uclUnuseKamoku As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlUnuseKamoku As Framework.UI.JalnorexPanel
    ''' <summary>
    ''' Both radio buttons sit under the field pnlUnuseKamoku, so they are declared as one pair of
    ''' choices.
    ''' </summary>
    Friend WithEvents optUnuseKamoku1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optUnuseKamoku0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents mstChohyoInyoKamoku0 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents mstChohyoInyoKamoku1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents mstChohyoInyoKamoku2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents mstChohyoInyoKamoku3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents mstChohyoInyoKamoku4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents mstChohyoInyoKamoku5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' The six UltraTabPageControl fields are declared alongside this tab control.
    ''' </summary>
    Friend WithEvents mstHyoKbnName As Framework.UI.JalnorexTabControl
    ''' <summary>
    ''' A shared-controls page can show its controls on several tab pages at once, rather than on a
    ''' single page.
    ''' </summary>
    Friend WithEvents mstChohyoInyoKamoku As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents shtChohyoInyoKamoku0 As Framework.UI.JalnorexSheetEx

#Region "定数"
    ''' <summary>条件:0</summary>
    Private Const KbnZero As String = "0"
    ''' <summary>条件:1</summary>
    Private Const KbnOne As String = "1"
    ''' <summary>挿入区分:1</summary>
    Private Const InsertKbn As Integer = 1
    ''' <summary>削除区分:2</summary>
    Private Const DeleteKbn As Integer = 2
    ''' <summary>内部区分:3</summary>
    Private Const NaibuKbn As Integer = 3
    ''' <summary>括弧区分:0</summary>
    Private Const KakkoBefore As Integer = 0
    ''' <summary>括弧区分:2</summary>
    Private Const KakkoAfter As Integer = 2
    ''' <summary>勘定科目 </summary>
    Private Const ChohyoKamoku As Integer = 1
    ''' <summary>開始セル位置  </summary>
    Private Const CellStart As Integer = 4
    ''' <summary>終了セル位置  </summary>
    Private CellEnd As Integer = 183
    ''' <summary>MaxIndex </summary>
    Private Const MaxIndex As Integer = 6
    ''' <summary>括弧なし </summary>
    Private Const KakkoNashi As String = ""
    ''' <summary>括弧区分[【】] </summary>
    Private Const KakkoKbnTop1 As String = "【"
    ''' <summary>括弧区分[【】] </summary>
    Private Const KakkoKbnEnd1 As String = "】"
    ''' <summary>括弧区分[〔〕] </summary>
    Private Const KakkoKbnTop2 As String = "〔"
    ''' <summary>括弧区分[〔〕] </summary>
    Private Const KakkoKbnEnd2 As String = "〕"
    ''' <summary>括弧区分[（）] </summary>
    Private Const KakkoKbnTop3 As String = "（"
    ''' <summary>括弧区分[（）] </summary>
    Private Const KakkoKbnEnd3 As String = "）"

    ''' <summary>メッセージ.勘定科目コードを入力してください。</summary>
    Private Const ZaiErrKamokuCode As String = "Zai_Err_KamokuCode"
    ''' <summary>メッセージ.勘定科目コードが重複しています。</summary>
    Private Const ZaiErrDuplicationKanjoCode As String = "Zai_Err_DuplicationKanjoCode"
    ''' <summary>メッセージ.{0}を削除します。宜しいでしょうか。</summary>
    Private Const ZaiConDelete As String = "Zai_Con_Delete"
    ''' <summary>業種区分 【1:医療】</summary>
    Private Const GyoshuKbnIgyo As String = "1"

    ''' <summary>
    ''' The Hojin/Kojin distinction is kept as a Boolean, so a flag of False matches
    ''' HojinKojinKbnHojin and True matches HojinKojinKbnKojin.
    ''' </summary>
    Private Const HojinKojinKbnHojin As Boolean = False
    Private Const HojinKojinKbnKojin As Boolean = True

    ''' <summary>画面タイトル:「販管費の内訳」</summary>
    Private Const HankanhiUchiwake As String = "販管費の内訳"

    ''' <summary>画面タイトル:「販管費の内訳等」</summary>
    Private Const HankanhiUchiwaketou As String = "販管費の内訳等"

    ''' <summary>画面タイトル:「損益計算書内訳」</summary>
    Private Const SonekikeisanUchiwake As String = "損益計算書内訳"

#End Region
    ''' <summary>
    ''' 帳票別原本設定マスタデータテーブル
    ''' </summary>
    Private m_ChohyobetsuGenponSetteiResultData As Zai.Sp.Data.ZaiSpChohyobetsuGenponSetteiResultData
    ''' <summary>
    ''' 表区分名（数値）
    ''' </summary>
    Private m_ChohyoNumber As Integer
    ''' <summary>
    ''' 表区分名（名称）
    ''' </summary>
    Private m_ChohyoName As String

    ''' <summary>
    ''' These working fields have no initializers, so each Integer starts at 0 and each Boolean at
    ''' False until code assigns them.
    ''' </summary>
    Private tabsIndex As Integer
    Private hyoKbn As Integer
    Private optUnuseKamoku0Kbn As Boolean
    Private optUnuseKamoku1Kbn As Boolean
    Private columnPoint As Integer
    Private rowPoint As Integer
    Private kamoku As Integer
    '未使用科目データテーブル
    Private mishiteiKamokuData As ZaiChohyoMishiyoKamokuCheckInfoData
    '勘定科目マスタデータテーブル
    Private kamokuList As DataTable
    '勘定科目マスタデータテーブル
    Private kamokuRowHash As Hashtable

    ''' <summary>
    ''' 初期表示時に「販売費及び一般管理費内訳設定」画面を表示中を判別するフラグ
    ''' </summary>
    Private isShowingZaiSpShosaiSettei As Boolean = False

    ''' <summary>
    ''' InitializeComponent has to run first, because every WithEvents control field is Nothing
    ''' until it is assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
