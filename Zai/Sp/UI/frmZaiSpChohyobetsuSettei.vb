' Declares the controls and fields of a form derived from frmZaiFwFormBase: a title label, a group
' box with a list and two delete buttons, six ElTabelle workbooks with six matching tab pages
' under one tab control, and a panel with two radio buttons. The data table fields and
' chohyobetsuSetteiResultData are created along with the form. Fields with no initializer, such as
' getChohyobetsuSetteiResultData, mishiteiKamokuData, kamokuList and kamokuRowHash, start as
' Nothing. The constructor runs InitializeComponent before anything else. Dispose frees the
' designer's component container only on an explicit dispose, and then always hands off to the
' base form.
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.Data

''' <summary>
''' 帳票別勘定科目設定画面
''' </summary>
Partial Public Class frmZaiSpChohyobetsuSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control sits in a Friend WithEvents field, so any method with a Handles clause on it is
    ''' bound to whatever instance the field holds at the time. Assigning a new control to the field
    ''' unhooks the old instance and moves those handlers to the new one.
    ''' </summary>
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents gpbInyoKamoku As Framework.UI.JalnorexGroupBox
    Friend WithEvents lstInyoKamoku As Framework.UI.JalnorexList
    Friend WithEvents btnDelete As Framework.UI.JalnorexButton
    Friend WithEvents btnAllDelete As Framework.UI.JalnorexButton
    ''' <summary>
    ''' The six workbooks are suffixed 0 to 5. MaxIndex is 6, which is one more than the highest
    ''' suffix.
    ''' </summary>
    Friend WithEvents dgdChohyoInyoKamoku0 As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents dgdChohyoInyoKamoku1 As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents dgdChohyoInyoKamoku2 As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents dgdChohyoInyoKamoku3 As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents dgdChohyoInyoKamoku4 As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents dgdChohyoInyoKamoku5 As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents uclUnuseKamoku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlUnuseKamoku As Framework.UI.JalnorexPanel
    ''' <summary>
    ''' The two radio buttons carry the suffixes 0 and 1. These match the KbnZero and KbnOne string
    ''' constants and the optUnuseKamoku0Kbn and optUnuseKamoku1Kbn flags declared further down.
    ''' </summary>
    Friend WithEvents optUnuseKamoku1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optUnuseKamoku0 As Framework.UI.JalnorexRadioButton
    ''' <summary>
    ''' There is one tab page per workbook, with the same suffixes 0 to 5.
    ''' </summary>
    Friend WithEvents mstChohyoInyoKamoku0 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents mstChohyoInyoKamoku1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents mstChohyoInyoKamoku2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents mstChohyoInyoKamoku3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents mstChohyoInyoKamoku4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents mstChohyoInyoKamoku5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents mstHyoKbnName As Framework.UI.JalnorexTabControl
    ''' <summary>
    ''' This is an Infragistics shared-controls page, so any control placed on it shows on every tab
    ''' of the tab control rather than on a single page.
    ''' </summary>
    Friend WithEvents mstChohyoInyoKamoku As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    ''' <summary>
    ''' Only suffixes 4 and 0 have a sheet field here. No shtChohyoInyoKamoku1, 2, 3 or 5 field
    ''' exists to refer to.
    ''' </summary>
    Friend WithEvents shtChohyoInyoKamoku4 As Framework.UI.JalnorexSheetEx
    Friend WithEvents shtChohyoInyoKamoku0 As Framework.UI.JalnorexSheetEx

#Region "フィールド（定数）"
    ''' <summary>
    ''' 0
    ''' </summary>
    Private Const KbnZero As String = "0"
    ''' <summary>
    ''' 1
    ''' </summary>
    Private Const KbnOne As String = "1"
    ''' <summary>
    ''' 区分⇒挿入
    ''' </summary>
    Private Const InsertKbn As Integer = 1
    ''' <summary>
    ''' 区分⇒削除
    ''' </summary>
    Private Const DeleteKbn As Integer = 2
    ''' <summary>
    ''' 区分⇒ダウンロード
    ''' </summary>
    Private Const NaibuKbn As Integer = 3
    ''' <summary>
    ''' 科目カラム＝括弧
    ''' </summary>
    Private Const KakkoBefore As Integer = 0
    ''' <summary>
    ''' 科目カラム＝名称
    ''' </summary>
    Private Const KakkoAfter As Integer = 2
    ''' <summary>
    ''' 科目カラム＝名称
    ''' </summary>
    Private Const ChohyoKamoku As Integer = 1
    ''' <summary>
    ''' セルスタート
    ''' </summary>
    Private Const CellStart As Integer = 4
    ''' <summary>
    ''' セルエンド
    ''' </summary>
    Private CellEnd As Integer = 183
    ''' <summary>
    ''' 最大のインデックス
    ''' </summary>
    Private Const MaxIndex As Integer = 6
    ''' <summary>
    ''' 括弧無し
    ''' </summary>
    Private Const KakkoNashi As String = ""
    ''' <summary>
    ''' 【】括弧
    ''' </summary>
    Private Const KakkoKbnTop1 As String = "【"
    ''' <summary>
    ''' 【】括弧
    ''' </summary>
    Private Const KakkoKbnEnd1 As String = "】"
    ''' <summary>
    ''' 〔〕括弧
    ''' </summary>
    Private Const KakkoKbnTop2 As String = "〔"
    ''' <summary>
    ''' 〔〕括弧
    ''' </summary>
    Private Const KakkoKbnEnd2 As String = "〕"
    ''' <summary>
    ''' （）括弧
    ''' </summary>
    Private Const KakkoKbnTop3 As String = "（"
    ''' <summary>
    ''' （）括弧
    ''' </summary>
    Private Const KakkoKbnEnd3 As String = "）"
    ''' <summary>
    ''' メッセージ使用するキー
    ''' </summary>
    Private Const ZaiErrKamokuCode As String = "Zai_Err_KamokuCode"

    ''' <summary>
    ''' メッセージ使用するキー
    ''' </summary>
    Private Const ZaiErrDuplicationKanjoCode As String = "Zai_Err_DuplicationKanjoCode"

    ''' <summary>
    ''' メッセージ使用するキー
    ''' </summary>
    Private Const ZaiConDelete As String = "Zai_Con_Delete"

    ''' <summary>
    ''' 業種区分（1:施工は作業くず専用の印字帳票ではない）
    ''' </summary>
    Private Const GyoshuKbnIgyo As String = "1"

    ''' <summary>
    ''' 法人個人区分（0:法人）
    ''' </summary>
    Private Const HojinKojinKbnHojin As Integer = 0

    ''' <summary>
    ''' 法人個人区分（1:個人）
    ''' </summary>
    Private Const HojinKojinKbnKojin As Integer = 1

    ''' <summary>
    ''' 販管費の内訳
    ''' </summary>
    Private Const HankanhiUchiwake As String = "販管費の内訳"

    ''' <summary>
    ''' 販管費の内訳等
    ''' </summary>
    Private Const HankanhiUchiwaketou As String = "販管費の内訳等"

    ''' <summary>
    ''' 損益計算書内訳
    ''' </summary>
    Private Const SonekikeisanUchiwake As String = "損益計算書内訳"

#End Region

#Region "フィールド（補助画面用領域）"
    ''' <summary>
    ''' 帳票別勘定科目設定情報格納用領域（補助画面）データテーブルロー
    ''' </summary>
    Private getChohyobetsuSetteiResultData As ZaiSpChohyobetsuSetteiResultData
    ''' <summary>
    ''' 帳票設定帳票No
    ''' </summary>
    Dim m_ChohyoNumber As Integer

    ''' <summary>
    ''' 帳票設定帳票名
    ''' </summary>
    Dim m_ChohyoName As String
#End Region


#Region "フィールド（その他）"
    ''' <summary>
    ''' 帳票名タブの位置
    ''' </summary>
    Dim tabsIndex As Integer
    ''' <summary>
    ''' 帳票名タブの区分値
    ''' </summary>
    Dim hyoKbn As Integer
    ''' <summary>
    ''' 未使用科目フラグ
    ''' </summary>
    Dim optUnuseKamoku0Kbn As Boolean
    ''' <summary>
    ''' 使用科目フラグ
    ''' </summary>
    Dim optUnuseKamoku1Kbn As Boolean
    ''' <summary>
    ''' 印字科目をカーソルチェックするため
    ''' </summary>
    Private columnPoint As Integer
    ''' <summary>
    ''' 印字科目から名称
    ''' </summary>
    Private rowPoint As Integer
    ''' <summary>
    ''' フォーカスの時のセルインデックス
    ''' </summary>
    Private kamoku As Integer
#End Region


#Region "フィールド（サービスゲートウェイ用）"
    ''' <summary>
    ''' 帳票別勘定科目設定情報（帳票区分テーブル）データテーブル
    ''' </summary>
    Dim zaiChohyoHyoKbnTBL As ZaiChohyoHyoKbnData = New ZaiChohyoHyoKbnData()

    ''' <summary>
    ''' 帳票別勘定科目設定情報（表示順テーブル）データテーブル
    ''' </summary>
    Private zaiChohyoOrderTBL As ZaiChohyoOrderData = New ZaiChohyoOrderData()
    ''' <summary>
    ''' 帳票別勘定科目設定情報（帳票印字科目テーブル）データテーブル
    ''' </summary>
    Private zaiChohyoInyoKamokuTBL As ZaiChohyoInyoKamokuData = New ZaiChohyoInyoKamokuData()
    ''' <summary>
    ''' 勘定科目マスタデータテーブル
    ''' </summary>
    Private zaiKanjoKamokuTBL As ZaiKanjoKamokuData = New ZaiKanjoKamokuData()
    ''' <summary>
    ''' 合計科目マスタデータテーブル
    ''' </summary>
    Private zaiGokeiKamokuTBL As ZaiGokeiKamokuData = New ZaiGokeiKamokuData()
    ''' <summary>
    ''' master_basic_info検索
    ''' </summary>
    Private zaiBasicInfoTBL As ZaiBasicInfoData = New ZaiBasicInfoData()

    ''' <summary>
    ''' 帳票別勘定科目設定情報格納用領域データテーブルロー
    ''' </summary>
    Private chohyobetsuSetteiResultData As ZaiSpChohyobetsuSetteiResultData = New ZaiSpChohyobetsuSetteiResultData()
    ''' <summary>
    ''' 帳票未設定勘定科目チェック情報データテーブルローデータのフィールド
    ''' </summary>
    Private mishiteiKamokuData As ZaiChohyoMishiyoKamokuCheckInfoData

    ''' <summary>
    ''' 総合計表勘定科目データテーブル
    ''' </summary>
    Private kamokuList As DataTable
    ''' <summary>
    ''' Unlike the data table fields above, this has no initializer, so it is Nothing until
    ''' something assigns it. Reading or adding entries before then throws a NullReferenceException.
    ''' </summary>
    Private kamokuRowHash As Hashtable
    ''' <summary>
    ''' 詳細設定画面が起動中かどうか
    ''' </summary>
    Private isShowingZaiSpShosaiSettei As Boolean = False
#End Region

    ''' <summary>
    ''' InitializeComponent must run first so that the WithEvents control fields hold their
    ''' instances before any other code touches them. Without it, every control reference would be
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, this is a finalizer-time call, and managed objects such as the
        ' container must not be touched. components can also be Nothing if it was never assigned,
        ' so both checks guard the call.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether disposing is True or False, so the base form always gets the
        ' chance to release its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
