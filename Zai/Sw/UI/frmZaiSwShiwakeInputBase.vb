' Base form for journal-entry input windows, built on frmZaiFwShiwakeInputBase and registered as
' an IMessageFilter. It declares the Win32 calls, the holders and the state fields that derived
' input forms share. It also defines the code values and function-key captions those forms compare
' against and display. Every field starts at its language default (Nothing, 0 or False), so
' derived code must assign holders and lists before reading them.
#Region "Imports"
Imports System.Runtime.InteropServices
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Kc.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
#End Region

#Region "frmZaiSwShiwakeInputBase"
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZaiSwShiwakeInputBase
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeInputBase
    Implements IMessageFilter

#Region "コントロール"
    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

#End Region

#Region "Win32"
    ''' <summary>
    ''' Retrieves a handle to the window that contains the specified point.
    ''' </summary>
    ''' <param name="pt">
    ''' T:System.Drawing.Point
    ''' A structure that specifies the point to be checked.
    ''' </param>
    ''' <returns>The return value is a handle to the window that contains the point</returns>
    <DllImport("user32.dll", EntryPoint:="WindowFromPoint")> _
    Private Shared Function WindowFromPoint(ByVal pt As Point) As IntPtr
    End Function

    ''' <summary>
    ''' IntPtr for the handle, both message parameters and the result keeps the declaration
    ''' pointer-sized, so it matches the Win32 signature in both 32-bit and 64-bit processes;
    ''' pairing it with WindowFromPoint lets a message be sent to whatever window lies under a
    ''' screen point.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SendMessage")> _
    Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, _
        ByVal wp As IntPtr, ByVal lp As IntPtr) As IntPtr
    End Function

#End Region

#Region "クラス変数宣言"
    ''' <summary>
    ''' Protected, so derived forms read and fill these holders directly; they stay Nothing until
    ''' some code assigns them.
    ''' </summary>
    Protected m_holderHibetsushukei As ZaiSwHibetsushukeiHolder
    Protected m_holderRengetsuShukei As ZaiSwKamokubetsuRengetsuShukeiHolder

#End Region

#Region "定数"
    ''' <summary>
    ''' A row height of zero is used as the hidden state rather than toggling visibility.
    ''' </summary>
    Protected Const RowHeightHide As Integer = 0
    ''' <summary>
    ''' These are string codes, not row counts: "0" is named for the two-row layout and "1" for the
    ''' three-row layout, so compare against the constants rather than the digits in their names.
    ''' </summary>
    Protected Const DispRow2 As String = "0"
    Protected Const DispRow3 As String = "1"
    ''' <summary>
    ''' -1 stays clear of SpaceHojoNaibuId, which is 0, so a missing ID and a blank auxiliary ID can
    ''' be told apart.
    ''' </summary>
    Protected Const InvalidNaibuId As Integer = -1

    '仕訳入力形式区分
    Protected Const ShiwakeInputStyleKbnTannitsu As String = "0"    '単一
    Protected Const ShiwakeInputStyleKbnChobo As String = "1"       '帳簿
    Protected Const ShiwakeInputStyleKbnFurikae As String = "2"     '振替形式

    '仕訳入力形式区分
    Protected Const InputWindowKbnTannitsu As Integer = 0    '単一
    ''' <summary>
    ''' Same ordering as the string style codes above, as integers: Furikae is "2" in the string set
    ''' and 2 here, so Integer.Parse of a style code gives the matching window kind.
    ''' </summary>
    Protected Const InputWindowKbnChobo As Integer = 1       '帳簿
    Protected Const InputWindowKbnFurikae As Integer = 2     '振替形式

    '表示文字列
    'ファンクション表示文字
    Protected Const F2KeyDisp As String = "案内前進"
    Protected Const F3KeyDisp As String = "案内後退"
    Protected Const F5KeyDispRecovery As String = "戻し"
    Protected Const F5KeyDispDelete As String = "削除"
    Protected Const F5KeyDispDeleteFurikae As String = "行削除"
    Protected Const F6KeyDisp As String = "追加"
    Protected Const F6KeyDispFurikae As String = "行追加"
    '日記帳系の帳簿の場合
    Protected Const F6KeyDispNikkichoMotocho As String = "戻る"
    Protected Const F7KeyDisp As String = "摘要登録"
    '帳簿の場合
    Protected Const F7KeyDispIrowake As String = "色分指示"
    ''' <summary>
    ''' Several keys carry three caption variants (normal, transfer style, continuous search); the
    ''' form shows one of them per key depending on its current mode.
    ''' </summary>
    Protected Const F8KeyDisp As String = "前の伝票"
    Protected Const F8KeyDispFurikae As String = "前の行へ"
    Protected Const F8KeyDispRenzoku As String = "前を検索"
    Protected Const F9KeyDisp As String = "次の伝票"
    Protected Const F9KeyDispFurikae As String = "次の行へ"
    Protected Const F9KeyDispRenzoku As String = "次を検索"
    Protected Const F10KeyDispInput As String = "確認"
    ''' <summary>
    ''' The two ideographic spaces are part of the caption text as displayed.
    ''' </summary>
    Protected Const F11KeyDisp As String = "伝票番号検　　索"
    Protected Const F11KeyDispRenzoku As String = "検索指示戻り"
    Protected Const F12KeyDispRenzoku As String = "連続検索終了"
    'SF2キー表示
    Protected Const SF2KeyDisp As String = "辞書呼出"
    Protected Const SF3KeyDisp As String = "辞書登録"
    ''' <summary>
    ''' The embedded vbCrLf splits this caption over two lines wherever the label honours line
    ''' breaks.
    ''' </summary>
    Protected Const SF4KeyDisp As String = "機能一覧" & vbCrLf & "メニュー"
    ''' <summary>
    ''' SF5 and SF6 each have a pair of alternate captions for the same key, so one of the two
    ''' appears at a time.
    ''' </summary>
    Protected Const SF5KeyDispRelease As String = "ｺﾋﾟｰ解除"
    Protected Const SF5KeyDispFixCopy As String = "固定ｺﾋﾟｰ"
    '日記帳系の帳簿の場合
    Protected Const SF5KeyDispNikkichoMotocho As String = "一括置換"
    Protected Const SF6KeyDispRelease As String = "項目解除"
    Protected Const SF6KeyDispFixKomoku As String = "項目固定"
    Protected Const SF7KeyDisp As String = "案内表示"
    Protected Const SF8KeyDisp As String = "挿入"
    Protected Const SF9KeyDisp As String = "摘要切替"
    Protected Const SF10KeyDisp As String = "税額仕訳自動発生"
    Protected Const SF10KeyDisp2 As String = "税込入力税抜変換"

    '伝票並び順区分
    Protected Const ShiwakeSortInputNumber As String = "0"
    Protected Const ShiwakeSortDenpyoDate As String = "1"
    Protected Const ShiwakeSortDenpyoNumber As String = "2"

    '課税区分
    Protected Const KazeiKbnTypeMenzei As String = "0"

    '処理期区分
    Protected Const ShoritsukiKbnGetsuji As String = "0"            '月次
    Protected Const ShoritsukiKbnGetsujiKessan As String = "1"      '月次決算
    Protected Const ShoritsukiKbnNenji As String = "2"              '年次
    Protected Const ShoritsukiKbnStringGetsuji As String = "月次"
    Protected Const ShoritsukiKbnStringGetsujiKessan As String = "月次決算"
    Protected Const ShoritsukiKbnStringNenji As String = "年次"
    Protected Const KessanTsuki As Integer = 13

    '自動入力設定の入力区分
    Protected Const InputSetteiTenyuryoku As String = "0"         '転入力
    Protected Const InputSetteiKoteiCopy As String = "1"          '固定コピー
    Protected Const InputSetteiSkip As String = "2"               'スキップ
    ''' <summary>
    ''' Single-character marks shown in place of a full word, one for deletion and one for
    ''' settlement entries.
    ''' </summary>
    Protected Const DeleteKbnName As String = "削"
    Protected Const KessanKbnTsujo As String = "0"                        '通常
    Protected Const KessanKbnGetsujiKessan As String = "1"                '月次決算
    Protected Const KessanKbnHonKessan As String = "2"                    '本決算
    Protected Const KessanKbnName As String = "決"
    ''' <summary>
    ''' One-letter codes that tell balance-sheet rows ("B") from profit-and-loss rows ("P").
    ''' </summary>
    Protected Const BsPlKbnBS As String = "B"                               'BS
    Protected Const BsPlKbnPL As String = "P"                               'PL

    ''' <summary>
    ''' Action codes run "0" to "3" as strings, so comparisons must use string equality, not numeric
    ''' tests.
    ''' </summary>
    Protected Const ActionKbnAdd As String = "0"        '0:追加
    Protected Const ActionKbnEdit As String = "1"       '1:編集
    Protected Const ActionKbnDelete As String = "2"     '2:削除
    Protected Const ActionKbnRecover As String = "3"    '3:戻し

    '作成区分
    Protected Const SakuseiKbnTsujo As String = "0"                        '通常
    Protected Const SakuseiKbnBunsan As String = "1"                       '分散
    '更新区分（画面値）
    Protected Const KoshinKbnAdd As String = "0"                           '追加
    Protected Const KoshinKbnEdit As String = "1"                          '編集
    ''' <summary>
    ''' Continues the update-kind sequence after "0" and "1" with the value "2".
    ''' </summary>
    Protected Const ZeiritsuHenkoKbnTyui As String = "2"
    '消費税処理方法
    Protected Const ShohizeiShoriHohoZeinuki As String = "0"                 '税抜き
    Protected Const ShohizeiShoriHohoZeikomi As String = "1"                 '税込み
    Protected Const ShohizeiShoriHohoHeiyo As String = "2"                   '併用
    Protected Const ColorKbnWhite As String = "0"                            '白色
    Protected Const ColorKbnRed As String = "1"                              '赤色
    Protected Const ColorKbnYellow As String = "2"                           '黄色
    Protected Const ColorKbnBlue As String = "3"                             '青色


    '処理区分（通常仕訳）
    Protected Const ShoriKbnTsujo As Integer = 0

    '空白補助内部ID
    Protected Const SpaceHojoNaibuId As Integer = 0

    ''' <summary>
    ''' Display text paired with the code "0" on the next line, so a single Zeigai input appears in
    ''' both forms.
    ''' </summary>
    Protected Const InputKbnZeigaiText As String = "税外"
    Protected Const InputKbnZeigai As String = "0"                        '税外
    Protected Const InputKbnZeinuki As String = "1"                        '税抜
    Protected Const InputKbnZeikomi As String = "2"                        '税込
    Protected Const ZeiritsuKbnZero As String = "0"                        '0%
    '課税区分
    Protected Const KazeiFukazei As Integer = 0
    Protected Const SeikyuKbnAri As String = "1" '請求
    Protected Const SeikyuKbnIgai As String = "2" '請求対象外
    Protected Const KessanNashi As String = "0"                    '0:無し
    Protected Const KessanAri As String = "1"                        '1:有り

    Protected Const DenpyoNumberSaibanPreDenpyo As String = "0"
    Protected Const DenpyoNumberSaibanTsukibetsu As String = "1"
    Protected Const DenpyoNumberSaibanKi As String = "2"

    Protected Const kariShohizeiKbnError As Integer = 60  '借方消費税不整合
    Protected Const kashiShohizeiKbnError As Integer = 960  '貸方消費税不整合

    Protected Const ReceiptMeisaiText As String = "証憑"              '証憑
    Protected Const BankMeisaiText As String = "銀行明細"             '銀行明細
    Protected Const SeikyuMeisaiText As String = "請求管理"           '請求管理
    ''' <summary>
    ''' Shorter form of the billing caption above, for the same kind of detail.
    ''' </summary>
    Protected Const SeikyuMeisaiText2 As String = "請求"           '請求

    Protected Const ReceiptBooksText As String = "帳簿"              '帳簿
    ''' <summary>
    ''' A String.Format pattern with one placeholder; with RenzokuSearchStatus as its argument it
    ''' gives "【連続検索中】".
    ''' </summary>
    Protected Const RenzokuSearchText As String = "【{0}】"

#Region "連続検索"
    Protected Const RenzokuSearchStatus As String = "連続検索中"
#End Region

#End Region

#Region "メンバ"
    '入力状態区分

    '仕訳入力用インタフェースデータ
    Private m_shiwakeInterfaceData As ZaiSwShiwakeInterfaceData

    '現在表示している伝票のインデックス

    '仕訳メディア入力かどうかのフラグ

    'FixKomoku用のTARGETコントロールを格納（グローバル）
    Private m_fixKomokuTargetControl As Control

    '分散フラグ

    Private m_JishoID As Integer

    ''' <summary>
    ''' Declared Boolean despite the Kbn in its name, so it holds only True or False.
    ''' </summary>
    Private m_JishoInyoKbn As Boolean
    ''' <summary>
    ''' Protected, so derived forms can set it; it is False until assigned.
    ''' </summary>
    Protected isAddAffirmation As Boolean

    '摘要履歴リストホルダー
    Protected holderShiwakeJishoList As ZaiMsShiwakeJishoListHolder

    '基本チェックホルダー
    Protected holderBasicCheck As ZaiFwBasicCheckHolder

    '消費税チェックホルダー
    Protected holderShohizeiErrorCheck As ZaiKcShohizeiErrorListHolder

    'エラーチェックホルダー
    Protected holderShiwakeErrorCheck As ZaiKcShiwakeErrorCheckShijiHolder


    '分散用の摘要スタッカー最大入力順序
    Private m_BunsanTokiMaxInputSortNumber As Integer
    Private m_BunsanYokukiMaxInputSortNumber As Integer

#End Region
    Private m_ShiwakeKingakuInputControlData As ZaiFwShiwakeKingakuInputControlData

    ''' <summary>
    ''' Holds a progress control of its own type; it is Nothing until some code creates it.
    ''' </summary>
    Private otherUserDataUpdateProgress As ZaiSwShiwakeInputDataUpdateProgressControl

#Region "連続検索"
    ''' <summary>
    ''' Intended as an index into m_RenzokuSearchNumberList; that array is declared without a size,
    ''' so it is Nothing until assigned, and the position starts at 0.
    ''' </summary>
    Private m_RenzokuSearchPosition As Integer
    Private m_RenzokuSearchNumberList() As Integer
#End Region

    '仕訳データの各テーブルへの書き込みロジックGW

#Region "ズレ解消"


#Region "INFO"
    ''' <summary>
    ''' Starts False like every Boolean field here, so the guide control is treated as not closed
    ''' until this is set.
    ''' </summary>
    Private isInfoCloseGuideControl As Boolean
#End Region


#End Region


#Region "プロパティ定義"

    '0:辞書自動採番する
    '1:辞書自動採番しない
    Private _IsCurrentInputReceiptMeisai As Boolean   '現在の入力モードが証憑メディア入力かどうか

    ''' <summary>
    ''' Private backing flags that each start False, so no update is recorded until code sets them.
    ''' </summary>
    Private _IsUpdateInputSettei As Boolean          '入力設定の更新があったかどうか
    Private _IsUpdateZeigakuShiwakeAutoKbn As Boolean

    ''' <summary>
    ''' Starts False, so any code that reads this flag before it is set will treat the list column
    ''' header as not visible.
    ''' </summary>
    Private _ShiwakeListColumnHeaderVisible As Boolean

#End Region


End Class
#End Region
