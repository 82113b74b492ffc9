' Declares the controls, constants and member state of one part of a verification form that
' inherits frmZaiFwFormBase. No logic lives here: this part only fixes the fields that event
' handlers and methods elsewhere in the class read and write. Input editors come in mirrored sets,
' with a "txt" editor and a matching "uclPre"/"txtPre" editor of the same type for each item. Most
' fields start as Nothing, False or the Date default until other code assigns them, while the
' lists, the two "all" data sets, the stopwatch and the three gateways are created with each form
' instance.
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiSwVerify
    Inherits frmZaiFwFormBase

    ''' <summary>
    ''' In the Windows Forms designer pattern this container collects the form's non-visual
    ''' components so they can be disposed together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in other parts of this partial class bind to these editors,
    ''' and Friend exposes them to the rest of the assembly.
    ''' </summary>
    Friend WithEvents txtKariKamokuCode As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtKashiKamokuCode As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtKariHojoCode As Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents txtKashiHojoCode As Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents txtKariBumonCode As Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents txtKashiBumonCode As Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents txtKariKazeiKbn As Zai.Fw.UI.ZaiFwKazeiKbnTextEditor
    Friend WithEvents txtKashiKazeiKbn As Zai.Fw.UI.ZaiFwKazeiKbnTextEditor
    ''' <summary>
    ''' Each uclPre editor uses the same editor type as its txt counterpart above, so both sets
    ''' accept the same kind of code.
    ''' </summary>
    Friend WithEvents uclPreKariKamokuCode As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents uclPreKashiKamokuCode As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents uclPreKariHojoCode As Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents uclPreKashiHojoCode As Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents uclPreKariBumonCode As Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclPreKashiBumonCode As Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents shtVerifySettei As Framework.UI.JalnorexSheetEx
    Friend WithEvents linKashi As Framework.UI.JalnorexLine
    Friend WithEvents linBox1 As Framework.UI.JalnorexLine
    Friend WithEvents txtZeinukiKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShohizeiKbn As Framework.UI.JalnorexTextEditor
    ''' <summary>
    ''' The tax amount uses a freezable result editor rather than the plain numeric editor used for
    ''' the amount before tax.
    ''' </summary>
    Friend WithEvents txtShohizeigaku As Zai.Fw.UI.ZaiFwFreezableResultNumericEditor
    Friend WithEvents lblKakuchoTekiyo As Framework.UI.JalnorexLabel
    Friend WithEvents txtKakuchoTekiyo As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblAdditionalInfo As Framework.UI.JalnorexLabel
    Friend WithEvents lblPreAdditionalInfo As Framework.UI.JalnorexLabel
    Friend WithEvents lblPreKakuchoTekiyo As Framework.UI.JalnorexLabel
    Friend WithEvents txtPreKakuchoTekiyo As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtPreZeinukiKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtPreShohizeiKbn As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtPreShohizeigaku As Zai.Fw.UI.ZaiFwFreezableResultNumericEditor
    Friend WithEvents txtPreKariKazeiKbn As Zai.Fw.UI.ZaiFwKazeiKbnTextEditor
    Friend WithEvents txtPreKashiKazeiKbn As Zai.Fw.UI.ZaiFwKazeiKbnTextEditor
    Friend WithEvents lblShohizeigaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblPreShohizeigaku As Framework.UI.JalnorexLabel
    Friend WithEvents guiTokureiGuide As Zai.Fw.UI.frmZaiFwTokureiGuide
    Friend WithEvents lblAddMode As Framework.UI.JalnorexLabel
    Friend WithEvents linKari As Framework.UI.JalnorexLine

#Region "定数 "

    ''' <summary>
    ''' Action codes are strings "0" to "2", so values must be compared as text, not as integers.
    ''' </summary>
    Private Const ActionAdd As String = "0"
    Private Const ActionTeisei As String = "1"
    Private Const ActionDelete As String = "2"

    ' 一括処理/決算区分
    Private Const TsujoKessan As String = "0"
    Private Const GetsujiKessan As String = "1"
    Private Const HonKessan As String = "2"

    ' 財務会計２会計区分
    Private Const Zaimu2Keishiki As String = "0"    ' 財務2経理

    ' 一括処理/仮計上区分
    Private Const ModeKbnTsujo As String = "0"      ' 通常処理

    Private Const SingleQuotation As String = "'"

    ' 処理区分を表す定数(処理区分リスト含めてZaiBasicInfoDataで管理することになるが
    ' 将来的に核と共通化する可能性があるので、UIで必要な変数はFwのFormBase.vbに加えておく)
    Private Const ShoriKbnTsujo As Integer = 0

    ''' <summary>
    ''' This display text goes with code "0" (InputKbnZeigai); the three input codes "0", "1" and
    ''' "2" are all strings.
    ''' </summary>
    Private Const InputKbnZeigaiText As String = "税外"
    Private Const InputKbnZeigai As String = "0"
    Private Const InputKbnZeinuki As String = "1"
    Private Const InputKbnZeikomi As String = "2"

    ''' <summary>
    ''' These three tax mode codes are also strings, "0" to "2".
    ''' </summary>
    Private Const Menzei As String = "0"
    Private Const Kanikazei As String = "1"
    Private Const Honsokukazei As String = "2"

    ''' <summary>
    ''' Only the codes "1" and "2" are named here; no constant is defined for "0".
    ''' </summary>
    Private Const SeikyuKbnAri As String = "1"
    Private Const SeikyuKbnIgai As String = "2"

    ' Function Key
    Private Const SF2Text As String = "案内前進"
    Private Const SF3Text As String = "案内後退"

    ''' <summary>
    ''' This text equals the name of the CheckState.Unchecked member, so it can be compared with
    ''' that value's string form.
    ''' </summary>
    Private Const Unchecked As String = "Unchecked"
    Private Const KessanTsuki As Integer = 13

    ''' <summary>
    ''' Use this named value when comparing internal IDs, rather than a literal -1.
    ''' </summary>
    Private Const InvalidNaibuId As Integer = -1

#End Region

#Region "メンバ変数"
    '--納税義務免除の特例の消費税課税区分を格納するList(画面、グリッドで使用する)
    Protected KazeiKbnKamotsuList As New List(Of Integer) From {45, 55, 65}
    '共通のデータ初期化
    '顧問先情報
    Private komonsakiInfoData As CmmKomonsakiInfoData
    '更正仮払消費税、更正仮受消費税補助科目
    Private komonsakiEarlyShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData
    '基本設定情報
    Private basicInfoData As ZaiBasicInfoData
    '税率データ
    Private zeiritsuData As ZaiZeiritsuData
    '消費税区分設定データTable(取得する)
    Private kazeiKbnData As ZaiKazeiKbnData
    '課税区分(税区分)設定データ DataRow(0)(取得する)
    Private kazeiKbnSetteiData As ZaiKazeiKbnSetteiData
    '仕訳伝票情報(データを追加する)
    Private shiwakeDenpyoData As ZaiShiwakeDenpyoData
    '更新履歴データ（データを追加する)
    Private historyData As ZaiHistoryData
    '科目チェック設定データクラス
    Private verifyItemData As ZaiVerifyItemCheckSetteiData
    '登録した科目・補助科目のマスタデータを取得する
    Private hojoKamokuData As ZaiHojoKamokuData
    'Verify設定グリッドの科目コードの横のテキストボックスを空に設定するために使用
    Private KanjoKamokuData As ZaiKanjoKamokuData
    '部門情報クラス
    Private KomonsakiBumonInfo As CmmZaiKomonsakiBumonInfoData
    '登録番号を元に処理区分、経過措置の情報を取得する
    Private tokureiData As ZaiInvoiceTokureiInfoData


    '前伝票
    Private rowShiwakeDenpyo() As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
    ''' <summary>
    ''' Starts at 0 until assigned.
    ''' </summary>
    Private denpyoPos As Integer
    '更新フラグ
    Private isUpDateFlg As Boolean
    '通常決算／月次決算／本決算の区分切り替え時にTsukiSuuを退避する変数　2010/7/26
    Private calcTsuki As Integer
    '通常決算／月次決算／本決算切り替え用
    Private calsTsukiToki As Boolean
    ''' <summary>
    ''' These flags, from denpyoNumber through tokureiName plus m_mode, all start as False; together
    ''' they cover the slip number, the date parts, each Kari and Kashi item, the amounts, the
    ''' tekiyo and the tokurei name.
    ''' </summary>
    Private denpyoNumber As Boolean
    Private denpyoDateMonth As Boolean
    Private denpyoDateDay As Boolean
    Private kariKamokuCode As Boolean
    Private kariHojoCode As Boolean
    Private kariBumonCode As Boolean
    Private kariInputKbn As Boolean
    Private kariZeiritsuKbn As Boolean
    Private kariKazeiKbn As Boolean
    Private kariSeikyuKbn As Boolean
    Private kashiKamokuCode As Boolean
    Private kashiHojoCode As Boolean
    Private kashiBumonCode As Boolean
    Private kashiInputKbn As Boolean
    Private kashiZeiritsuKbn As Boolean
    Private kashiKazeiKbn As Boolean
    Private kashiSeikyuKbn As Boolean
    Private kingaku As Boolean
    Private shohizeigaku As Boolean
    Private tekiyo As Boolean
    Private tokureiName As Boolean
    Private m_mode As Boolean

    ''' <summary>
    ''' Both strings are Nothing until assigned, so code that reads them before they are set gets
    ''' Nothing, not an empty string.
    ''' </summary>
    Private msgTitle As String
    Private msgContents As String
    '業務機能組込のため追加
    Private verifyFromDate As Date
    ''' <summary>
    ''' Both dates hold the Date default (midnight, 1 January of year 1) until assigned.
    ''' </summary>
    Private verifyToDate As Date
    '最初にフォーカスを合わせる入力項目の設定
    Private activeFocus As Integer
    '決算区分プロパティ
    Private kessanKbn As String
    '諸口科目情報
    Private kamokuListShokuchi As ZaiKanjoKamokuData

    ''' <summary>
    ''' 仮受消費税内部科目ID
    ''' </summary>
    ''' <remarks></remarks>
    Private KariukeShohizeiNaibuID As Integer

    ''' <summary>
    ''' 仮払消費税内部科目ID
    ''' </summary>
    ''' <remarks></remarks>
    Private KaribaraiShohizeiNaibuID As Integer

    ''' <summary>
    ''' 備忘データ（消費税区分）
    ''' </summary>
    ''' <remarks></remarks>
    Private YosoShikibetsuShohizeiKbn As ZaiYosoShikibetsuData

    ''' <summary>
    ''' 備忘データ（決算区分）
    ''' </summary>
    ''' <remarks></remarks>
    Private YosoShikibetsu As ZaiYosoShikibetsuData

    ''' <summary>
    ''' 適用開始日時点の税率、適用開始日を保持する配列
    ''' </summary>
    ''' <remarks></remarks>
    Private zeiritsuListData() As ZaiFwZeiritsuListData
    ''' <summary>
    ''' Like the other Date fields, this starts at the Date default value.
    ''' </summary>
    Private m_ValidDate As Date
    ''' <summary>
    ''' The list is created empty with the form, so it can be added to without a null check.
    ''' </summary>
    Private updateTsukisu As New List(Of Integer)

    ''' <summary>
    ''' 金額入力コントロールデータ
    ''' </summary>
    Private m_ShiwakeKingakuInputControlData As ZaiFwShiwakeKingakuInputControlData

    ''' <summary>
    ''' 税額仕訳分離入力データクラス
    ''' </summary>
    Private zeigakuShiwakeBunriInputData As ZaiFw2ZeigakuShiwakeBunriInputData

    ''' <summary>
    ''' OnAllを併用時にマージ処理を行うかどうかのフラグ
    ''' ※
    ''' ＜経緯＞
    ''' 併用時にONALLMergeDataを使って仕訳の整列をした時に始めて5,8,11,2の順で追加するのではなく、
    ''' すべて追加してから5,8,11,2の順としているが、まれにマージ処理にミスが発生し正しくマージ
    ''' されないことがあったため併用時にはマージ処理はせず5,8,11,2の順で仕訳を追加するように変更したが、
    ''' その変更の結果マージテーブルをOn用とOnAll用双方で使用するようになったため両方を使って整列を行う
    ''' ようになったため、ONALL使用時のみマージ処理を行わせる必要が生じたため
    ''' </summary>
    ''' <remarks></remarks>
    Private isMerge As Boolean

    ''' <summary>処理されたOn仕訳/Hys</summary>
    Private onShiwakeData As ZaiShiwakeDenpyoData
    ''' <summary>
    ''' Unlike the "all" pair below, the On data sets start as Nothing and must be assigned before
    ''' use.
    ''' </summary>
    Private onHistoryData As ZaiHistoryData

    ''' <summary>処理されたすべての仕訳/Hys（OnAllの場合に使用）</summary>
    Private allShiwakeData As New ZaiShiwakeDenpyoData
    ''' <summary>
    ''' These two data sets are created with the form, so they exist even if nothing is ever added
    ''' to them.
    ''' </summary>
    Private allHistoryData As New ZaiHistoryData

    ''' <summary>
    ''' Starts at the DateTime default until assigned.
    ''' </summary>
    Private dbDateTime As DateTime

    ''' <summary>
    ''' A Stopwatch created with New is not running; it measures nothing until Start is called on
    ''' it.
    ''' </summary>
    Private myStopwatch As New Stopwatch

    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private shohizeiSetting As ZaiShohizeiSetting

    ''' <summary>
    ''' Held as a ReadOnlyCollection, so its items cannot be added or removed through this field.
    ''' </summary>
    Private _SeikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)

    ' 月数計算ロジックゲートウェイ
    Private tsukisuCalcLogicGW As New ZaiFwTsukisuCalcLogicGW
    ''' <summary>
    ''' Each gateway is created once per form instance and reused for all of its calls.
    ''' </summary>
    Private seikyuKbnLogicGW As New ZaiFwSeikyuKbnLogicGW
    ' 金額分離仕訳ロジックゲートウェイ
    Private zeigakuBunriGW As New Fw2.UI.ServiceGateway.ZaiFw2ZeigakuShiwakeBunriLogicGW

#End Region

#Region "フィールド"
    ''' <summary>
    ''' ふりがな文字列
    ''' </summary>
    Private tekiyoReadString As String


    ''' <summary>
    ''' 警告、エラーコントロールの色設定を行うかどうかを特殊処理中（経緯参照）
    ''' </summary>
    Private isOvweWriteEventDisabled As Boolean

#End Region

End Class
