' Holds the designer-maintained half of a journal input form derived from
' frmZaiSwShiwakeInputBase: a Dispose override, a constructor that runs InitializeComponent, and
' the private constants and fields that carry the form's state. Disposal releases the designer
' container and then four account-data lists before passing control to the base class. Many of the
' fields start at False, zero, Nothing or DBNull.Value and are not assigned anywhere in this file.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Common
Imports Jalnorex.Ixvorio.Framework.Report.ReportFW
Imports Jalnorex.Ixvorio.Framework.UI.JalnorexCommonDialog
Imports Jalnorex.Ixvorio.Framework.UI.JalnorexGuideLabel.InOut
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Kc.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeInputBase
Imports GrapeCity.Win.Input
Imports System.Threading
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Gt.UI
Imports Jalnorex.Ixvorio.Zai.Hj.UI
Imports Jalnorex.Ixvorio.Zai.Sw

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZaiSwSuitochoInput
    Inherits frmZaiSwShiwakeInputBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container and the account lists are released only on an explicit Dispose; when
        ' disposing is False, only the base class cleanup runs.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
            ' The list fields have no initializer, so each is checked for Nothing first; resetting
            ' it to Nothing afterwards makes a repeated Dispose call skip it instead of disposing
            ' it twice.
            If Not (kamokuListGenkin Is Nothing) Then
                kamokuListGenkin.Dispose()
            End If
            kamokuListGenkin = Nothing

            If Not (kamokuListYokin Is Nothing) Then
                kamokuListYokin.Dispose()
            End If
            kamokuListYokin = Nothing

            If Not (kamokuListUrikakekin Is Nothing) Then
                kamokuListUrikakekin.Dispose()
            End If
            kamokuListUrikakekin = Nothing

            If Not (kamokuListKaikakekin Is Nothing) Then
                kamokuListKaikakekin.Dispose()
            End If
            kamokuListKaikakekin = Nothing

        End If
        ' Called whatever the value of disposing, so the inherited form's own cleanup always runs
        ' after the lists are released.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods handle this settings control's events through Handles clauses.
    ''' </summary>
    Friend WithEvents uclShoriSettei As Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ShoriSettei

    ''' <summary>
    ''' Each amount label is two characters separated by three spaces; they pair up as
    ''' receipt/payment, deposit/withdrawal, sales/collection, purchase/payment and
    ''' increase/decrease.
    ''' </summary>
    Private Const KingakuLabelNyuKin As String = "入   金"
    Private Const KingakuLabelShukkin As String = "出   金"
    Private Const KingakuLabelAzukeire As String = "預   入"
    Private Const KingakuLabelHikidashi As String = "引   出"
    Private Const KingakuLabelUriage As String = "売   上"
    Private Const KingakuLabelKaishu As String = "回   収"
    Private Const KingakuLabelShiire As String = "仕   入"
    Private Const KingakuLabelShiharai As String = "支   払"
    Private Const KingakuLabelZoka As String = "増   加"
    Private Const KingakuLabelGensho As String = "減   少"
    ''' <summary>
    ''' Stored as the string "1", so any comparison against it must use a string rather than the
    ''' integer 1.
    ''' </summary>
    Private Const InputStyleKbnChobo As String = "1"

    ''' <summary>
    ''' Sort-order codes are the strings "0", "1" and "2", named for input order, date order and
    ''' slip-number order.
    ''' </summary>
    Private Const SortTypeNyuryoku As String = "0"
    Private Const SortTypeHiduke As String = "1"
    Private Const SortTypeDenpyo As String = "2"

    ''' <summary>
    ''' Debit side is the string "0" and credit side the string "1"; the two constants differ in
    ''' casing of their names but are distinct members.
    ''' </summary>
    Private Const KariKashiKbnKarikata As String = "0"
    Private Const KarikashiKbnKashikata As String = "1"

    ' MultiRowSheetのサイズ変更中
    Private m_mRowSheetSizeChanged As Boolean = False

    ''' <summary>
    ''' セルの再ロードできるかのフラグ（一覧のスクロールバー操作時の連続発火防止用）
    ''' </summary>
    Private m_isReBindEnable As Boolean = False

    ''' <summary>
    ''' 作成済みの仕訳（差替用）
    ''' </summary>
    Private m_shiwakeDataView As DataView

    ''' <summary>入力設定ホルダー</summary>
    Private m_holderInputSettei As ZaiSwZaimu2InputSetteiHolder

    ''' <summary>機能選択ホルダー</summary>
    Private m_holderKinoSelect As ZaiSwKinoSelectHolder

    ''' <summary>元帳管理日記帳共通ホルダー</summary>
    Private m_holderMotochoNikkichoCommon As ZaiSwMotochoNikkichoCommonHolder

    ''' <summary>
    ''' Tab-stop flags for the counter-side tax-rate and taxation fields both start False.
    ''' </summary>
    Private tabStopAitekataZeiritsuKbn As Boolean = False

    Private tabStopAitekataKazeiKbn As Boolean = False

    ''' <summary>勘定科目入力用ホルダー</summary>
    Private m_holderKamokuInput As ZaiMsKanjoInputHolder

    ''' <summary>補助科目入力用ホルダー</summary>
    Private m_holderHojoInput As ZaiMsHojoInputHolder

    ''' <summary>摘要入力用ホルダー</summary>
    Private m_holderTekiyoInput As ZaiMsTekiyoInputHolder

    ''' <summary>
    ''' Shiwake list holder with no initializer, so it stays Nothing until assigned.
    ''' </summary>
    Private holderShiwakeListZaimu2 As ZaiMsShiwakeListZaimu2Holder

    ''' <summary> 帳簿区分選択中の勘定科目行 </summary>
    Private m_rowChoboKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow


    ''' <summary> エンターキーによる前進タブ移動 </summary>
    Private isForwardTabMoveByEnter As Boolean = False


    ''' <summary> 入出金区分 </summary>
    Private nyuShukkinKbn As NyuShukkinType

    ''' <summary> 対象のユーザインターフェース管理ID </summary>
    Private targetUIKanriID As Integer

    ''' <summary> 対象の伝票インデックス（0始まり） </summary>
    Private targetDenpyoIndex As Integer

    ''' <summary> フォームを保持 </summary>
    Private myOwnerForm As FormBase


    ''' <summary> 帳簿が変わるかどうか </summary>
    ''' <remarks>SF7,SF8のときに使用</remarks>
    Private isChangeChoboKamoku As Boolean = False

    ''' <summary> 帳簿入力区分入力状態 </summary>
    Private choboInputKbn As Object = DBNull.Value

    ''' <summary> 帳簿税率区分表示状態 </summary>
    Private choboZeiritsuKbn As Object = DBNull.Value

    ''' <summary> 帳簿課税区分表示状態 </summary>
    Private choboKazeiKbn As Object = DBNull.Value

    ''' <summary> 帳簿請求区分表示状態 </summary>
    Private choboSeikyuKbn As Object = DBNull.Value

    ''' <summary> 差替編集前画面の行区分の保持 </summary>
    ''' <remarks>SF5,SF6のときに使用</remarks>
    Private befShiwaRowKbn As String

    ''' <summary> 差替編集前画面の伝票番号を保持 </summary>
    ''' <remarks>SF5,SF6のときに使用</remarks>
    Private befShiwakeSortNumber As String

    ''' <summary> 差替編集前画面の確認印選択内容の保持 </summary>
    ''' <remarks>SF5,SF6のときに使用</remarks>
    Private befKakuninMark As Integer

    ''' <summary> 現金勘定科目データリスト </summary>
    Private kamokuListGenkin As ZaiKanjoKamokuData

    ''' <summary> 預金勘定科目データリスト </summary>
    Private kamokuListYokin As ZaiKanjoKamokuData

    ''' <summary> 売掛金勘定科目データリスト </summary>
    Private kamokuListUrikakekin As ZaiKanjoKamokuData

    ''' <summary> 買掛金勘定科目データリスト </summary>
    Private kamokuListKaikakekin As ZaiKanjoKamokuData

    ''' <summary>借方発生額</summary>
    Private kariHasseigaku As Decimal

    ''' <summary>借方仮受消費税額</summary>
    Private kariKariUkeShohizei As Decimal

    ''' <summary>借方仮払消費税額</summary>
    Private kariKariBaraiShohizei As Decimal

    ''' <summary>貸方発生額</summary>
    Private kashiHasseigaku As Decimal

    ''' <summary>貸方仮受消費税額</summary>
    Private kashiKariUkeShohizei As Decimal

    ''' <summary>貸方仮払消費税額</summary>
    Private kashiKariBaraiShohizei As Decimal

    ''' <summary>事業年度データ配列</summary>
    Private jigyoNendoData As ZaiFw6JigyoNendoData()

    ''' <summary>プログレスバー用ダイアログ</summary>
    Private myProgress As JalnorexProgressDialog

    ''' <summary>直前の入力区分</summary>
    Private beforeInputKbn As Object

    ''' <summary>
    ''' No initializer, so it defaults to False like the explicitly initialized tab-stop flags
    ''' above.
    ''' </summary>
    Private tabStopShohizeiKbn As Boolean

    ''' <summary>前回の期区分</summary>
    Private beforeKiKbn As ZaiFwConst.KiKbn

    ''' <summary>アイテムヘルプモード</summary>
    Private isItemHelpMode As Boolean = False

    ''' <summary>
    ''' Starts False and is not changed in this file.
    ''' </summary>
    Private isClosedEnd As Boolean = False

    '幅保持用（xls取り込み時調整用）
    '列１
    Private column1Width As Integer

    '列２
    Private column2Width As Integer
    '列３
    Private column3Width As Integer

    ''' <summary>
    ''' Holds a Thread reference only; no thread is created or started here.
    ''' </summary>
    Private InitDataThread As Thread

    ''' <summary>
    ''' Declared as Integer starting at 0 rather than Boolean, so it can hold more than two states.
    ''' </summary>
    Private isSeikyuKbnFocusMode As Integer = 0

    ''' <summary>
    ''' Runs only InitializeComponent, so every field above without an initializer keeps its default
    ''' value until other code sets it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
