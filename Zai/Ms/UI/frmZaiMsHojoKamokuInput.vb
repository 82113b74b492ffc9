' Declares part of a Windows form class, derived from frmZaiFwFormBase, for entering
' subsidiary-account settings. It holds the form's radio buttons, panels, group box, multi-row
' sheet and colon layout controls. It also holds constants for message keys, code values,
' function-key captions and length limits, plus fields for master data, selection and guard flags.
' The constructor builds the controls through InitializeComponent, and Dispose releases the
' component container before the base class cleans up.
Option Explicit On
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.MultiRow
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolTip
Imports Infragistics.Win.UltraWinTree
Imports FwDataIf = Jalnorex.Ixvorio.Zai.Fw.ServiceGateway

''' <summary>
''' 補助科目入力画面クラス
''' </summary>
''' <remarks></remarks>
Partial Public Class frmZaiMsHojoKamokuInput
    Inherits Fw.UI.frmZaiFwFormBase

    'コンポーネント デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents optHojoShiyoKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optHojoShiyoKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optHojoNameTenkiKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optHojoNameTenkiKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlHojoNameTenkiKbn As Framework.UI.JalnorexPanel
    Friend WithEvents gpbKanrenSettei As Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlHojoShiyoKbn As Framework.UI.JalnorexPanel
    Friend WithEvents dgdHojoKamoku As Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents uclHojoNameTenkiKbn As ZaiFwEqualLayoutWithColon
    Friend WithEvents uclHojoShiyoKbn As ZaiFwEqualLayoutWithColon

#Region "定数"
    '入力チェック用定数
    Private Const MsgDelete As String = "Zai_Con_Delete"
    ''' <summary>
    ''' Each value is an identifier-style key with a Zai_Err_ or Zai_Con_ prefix, not the message
    ''' text itself.
    ''' </summary>
    Private Const MsgHojoCode As String = "Zai_Err_HojoCode"
    Private Const MsgDuplicationHojoCode As String = "Zai_Err_DuplicationHojoCode"
    Private Const MsgSyohizeiKazeiKbn As String = "Zai_Err_SyohizeiKazeiKbn"
    Private Const MsgSelectInput As String = "Zai_Err_SelectInput"
    Private Const MsgSelectTax As String = "Zai_Err_SelectTax"
    Private Const MsgSelectSeikyu As String = "Zai_Err_SelectSeikyu"

    '区分値定数
    Private Const KbnZero As String = "0"
    ''' <summary>
    ''' Code values are kept as strings ("0", "1", "2"), so comparisons against them are string
    ''' comparisons, not numeric ones.
    ''' </summary>
    Private Const KbnOne As String = "1"
    Private Const KbnTwo As String = "2"

    '機能ボタン表示名称定数
    Private Const F2Text As String = "補助一覧呼出"
    ''' <summary>
    ''' The captions are fixed Japanese labels assigned per function key. The SF entries are kept
    ''' separately from the F entries.
    ''' </summary>
    Private Const F3Text As String = "補助一括登録"
    Private Const F5Text As String = "均等割付"
    Private Const F6Text As String = "行追加"
    Private Const F7Text As String = "行挿入"
    Private Const F8Text As String = "行削除"
    Private Const SF2Text As String = "案内前進"
    Private Const SF3Text As String = "案内後退"

    '処理区分定数
    Private Const ShoriKbn As String = "2"
    ''' <summary>
    ''' Both limits are byte counts, as named: 12 bytes for the general value and 8 bytes for the
    ''' description text.
    ''' </summary>
    Private Const KintoWariMaxByte As Integer = 12
    Private Const KintoWariTekiyouMaxByte As Integer = 8
    Private Const HyojiKamokuSetKetasu As Integer = 16
    Private Const MaxRowCount As Integer = 14
    ''' <summary>
    ''' The blank entry uses internal ID 0 and a code of three spaces. Both sort below the
    ''' existence-check minimums MinHojoNaibuID = 1 and MinHojoCode = "001", because a space sorts
    ''' before "0" in ordinal order.
    ''' </summary>
    Private Const BlankHojoNaibuID As Integer = 0
    Private Const BlankHojoCode As String = "   "
    Private Const BlankHojoName As String = "補助ｺｰﾄﾞ指定なし"
    Private Const BlankHojoFurigana As String = "ﾎｼﾞｮｺｰﾄﾞｼﾃ"
    Private Const InputKbnZeiGai As String = "税外"

    Private Const HojinKbn As Integer = 0

    '帳票出力区分(定数)
    Private Const ChohyoKbnKus As String = "1"

    Private Const ChohyoIDYochokin As Integer = 1
    Private Const KbnNameIDKus As Integer = 84

    ''' <summary>
    ''' At 32 digits, this is twice HyojiKamokuSetKetasu (16).
    ''' </summary>
    Private Const ChohyoNameSetKetasu As Integer = 32

    '存在チェックで使用
    Private Const MinHojoNaibuID As Integer = 1
    Private Const MinHojoCode As String = "001"

#End Region

#Region "メンバー変数"
    '遷移元画面
    Private parentFormName As String

    '更新フラグがTRUEの時、更新確認処理を行う為True
    Private hasPageUpdate As Boolean = False

    '更新が行われたかを判定するBoolean型の変数
    Private hasUpdateData As Boolean = False

    '補助科目情報保持クラス
    Private hojoInputHolder As ZaiMsHojoInputHolder

    '基本情報
    Private basicInfoData As ZaiBasicInfoData
    '顧問先情報
    Private komonsakiInfoData As CmmKomonsakiInfoData
    '顧問先消費税情報
    Private komonsakiEarlyShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData
    '税率情報
    Private zeiritsuData As ZaiZeiritsuData
    '勘定科目マスタ情報
    Private kanjoKamokuData As ZaiKanjoKamokuData
    '補助科目マスタ情報
    Private hojoKamokuData As ZaiHojoKamokuData
    '区分名称情報マスタ情報
    Private kbnNameInfoData As ZaiKbnNameInfoData
    '課税区分情報(取得結果)
    Private kazeiKbnData As ZaiKazeiKbnData
    '科目残高マスタ情報
    Private kamokuZandakaData As ZaiKamokuZandakaData
    '補助残高マスタ情報
    Private hojoZandakaData As ZaiHojoZandakaData
    'インボイス特例期間情報マスタ情報
    Private invoiceTokureiInfoData As ZaiInvoiceTokureiInfoData
    '移動前の科目情報
    Private beforeKanjoKamokuData As ZaiKanjoKamokuData
    '移動前の補助科目情報
    Private beforeHojoKamokuData As ZaiHojoKamokuData

    '税率リスト
    Private zeiritsuList As ZaiFwZeiritsuListData()
    '区分名称情報マスタ[税率変更区分]の行データ保持
    Private rowKbnNameZeiritsuHenko As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()

    '区分名称情報マスタ[入力区分]の行データ保持
    Private rowKbnNameInput As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()

    ''' <summary>
    ''' Held as a ReadOnlyCollection, so callers can read the entries but cannot add or remove them
    ''' through this reference.
    ''' </summary>
    Private seikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)

    Private rowZaiKanjoKamokuData As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

    '選択した勘定科目
    Private selectedKanjoKamoku As ZaiKanjoKamokuData = New ZaiKanjoKamokuData()

    '補助科目を使用している科目リスト
    Private hojoUseKamokuList As ArrayList = New ArrayList

    '選択補助科目コード
    Private hojoCode As String = ""
    '選択課税区分
    Private kazeiKbn As String = ""
    '表示されているフォームのフリガナEdit
    Friend WithEvents furigana As GrapeCity.Win.ElTabelle.ImeHandler = New GrapeCity.Win.ElTabelle.ImeHandler()
    Private tmpFurigana As String = ""
    '排他エラー
    Private hasExclusion As Boolean = False
    ''' <summary>
    ''' Starts False, like hasExclusion, until an exclusion error is recorded.
    ''' </summary>
    Private hasExclusionErr As Boolean = False
    '無限ループ対策
    Private isNoLoad As Boolean = False

    '無限ループ対策
    Private isNoSet As Boolean = False
    'クリック処理中はグリッドのActiveRow処理は行わない
    Private isActiveErr As Boolean = False

    Private m_ZaiFukaInfoShiyo As ZaiFukaInfoShiyoData
    Private m_ZaiFukaInfoKamokuSettei As ZaiFukaInfoKamokuSetteiData

    Private m_ZaiKakuchoKanjoKus As ZaiKakuchoKanjoKusData
    Private m_ZaiKakuchoHojoKus As ZaiKakuchoHojoKusData

    '諸口科目内部ID
    Private shokuchiNaibuID As Integer = 0
    '未成工事科目内部ID
    Private miseikoujiNaibuID As Integer = 0

    '工事原価科目内部ID配列
    Private projectGenkaNaibuID() As Integer = New Integer(-1) {}

    Private isInvalidKazeiKbnUse As ZaiFwInvalidKazeiKbnUseSettingData
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only the component container is released here, and only on an explicit dispose. The base
        ' class call then runs in both cases.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
