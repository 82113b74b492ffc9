Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports GrapeCity.Win.Input
Imports Infragistics.Win.UltraWinTree
Imports System.ComponentModel
Imports System.Threading

''' <summary>
''' フレームワーク仕訳入力画面ベースクラス
''' </summary>
''' <remarks></remarks>
Partial Public Class frmZaiFwShiwakeInputBase
    Inherits Framework.UI.FormBase

    ''' <summary>
    ''' InitializeComponent creates the controls and assigns every WithEvents field below. Until it
    ''' has run those fields are Nothing, and handlers declared with Handles on them are not
    ''' attached.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is only created by designer code, so it can be Nothing when the form has no
        ' designer-managed components. When disposing is False the call comes from the finaliser,
        ' and managed objects must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call must run on both paths, including when disposing is False, so that
        ' FormBase and Form release their own handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Protected Friend lets derived screens in other assemblies reach the header and the status
    ''' bar. The Friend fields that follow are only visible inside this assembly.
    ''' </summary>
    Protected Friend WithEvents uclBaseHeader As Framework.UI.JalnorexHeaderControl
    Protected Friend WithEvents staBaseStatusBar As Framework.UI.JalnorexStatusBar
    ''' <summary>
    ''' Friend WithEvents fields can be handled by derived forms in this assembly only. Reassigning
    ''' one moves its Handles clauses from the old control to the new one.
    ''' </summary>
    Friend WithEvents lblDummyMenu As Framework.UI.JalnorexLabel
    Friend WithEvents pnlDummy As Framework.UI.JalnorexPanel

#Region " フィールドプロパティ宣言 "
#Region "コントロール表示用フラグ"
    ''' <summary>
    ''' 月次ヘッダーフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_UseGetsujiArea As Boolean = True
    ''' <summary>
    ''' ユーザーエリアフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_UseUserArea As Boolean = True
    ''' <summary>
    ''' 誘導エリアフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_UseImplantGuideArea As Boolean = True
    ''' <summary>
    ''' メニューエリアフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_UseMenuArea As Boolean = True

#End Region

#Region "排他制御用パラメタ"
    ''' <summary>
    ''' 排他機能ID
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ExclusionFuncID As String = "ZaiF"
    ''' <summary>
    ''' 排他制御フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_UseExclusion As [Boolean] = True
    ''' <summary>
    ''' 排他エラーフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_isExclusionError As Boolean = False
    ''' <summary>
    ''' 排他制御パラメタ
    ''' </summary>
    ''' <remarks></remarks>
    Private exParam As Framework.Data.ExclusionResultData.ExclusionParameters

#End Region

    ''' <summary>
    ''' 現在の誘導上ヘッダークラス
    ''' </summary>
    ''' <remarks></remarks>
    Private WithEvents m_CurrentImplantGuide As ZaiFwImplantGuideBase


#Region "事業分類で使用するメンバー"
    ''' <summary>
    ''' 事業分類タイプ
    ''' False:事業分類での画面分割なし True:事業分類での画面分割あり
    ''' </summary>
    Private m_JigyobunruiType As Boolean = False
    ''' <summary>
    ''' 課税タイプ
    ''' </summary>
    Private m_KazeiType As String = "00"
    ''' <summary>
    ''' 有効日付
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ValidDate As Date = Date.MinValue

#End Region

    ''' <summary>
    ''' 月次セレクタの期区分
    ''' ※本表示後の訂正を不可としているので変数を設けずに固定値でもいいかもしれないが
    '''   将来期区分を利用する可能性があるので一応残しておくことにする
    ''' </summary>
    ''' <remarks></remarks>
    Private m_GetsujiSelectorKiKbn As ZaiFwConst.KiKbn = ZaiFwConst.KiKbn.ChoneKeikasochi
    ''' <summary>
    ''' 科目別消費税区分マスターデータ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_FwkKazeiData() As ZaiFwKazeiKbnData
    ''' <summary>
    ''' 税率リストデータ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_FwkZeiritsuData() As ZaiFwZeiritsuListData
#Region "誘導上ヘッダーサイズの保持"

    ''' <summary>
    ''' 誘導上ヘッダー行の高さ
    ''' </summary>
    ''' <remarks></remarks>
    Private GuideHeadrHeight As Integer = 0
    ''' <summary>
    ''' 誘導上データ行の高さ
    ''' </summary>
    ''' <remarks></remarks>
    Private GuideRowHeight As Integer = 0
    ''' <summary>
    ''' 仕訳入力部の行の高さ
    ''' </summary>
    ''' <remarks></remarks>
    Private ShiwakeRowHeight As Integer = 0
#End Region

    ''' <summary>
    ''' 仕訳メニュー画面を表すフィールド（単一表示させる為）
    ''' </summary>
    ''' <remarks></remarks>
    Protected Friend WithEvents mnuZaiShiwakeMenu As ZaiFwShiwakeMenu
    ''' <summary>
    ''' 証憑画像表示用フォーム
    ''' </summary>
    ''' <remarks></remarks>
    Protected Friend WithEvents frmReciptImage As frmZaiFwVoucherImage

    Private myProgress As Framework.UI.JalnorexProgressDialog

    ''' <summary>
    ''' フォームがロードされたかを表すフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_IsLoaded As Boolean = False

    ''' <summary>
    '''誘導上情報が存在しないかをあらわすフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private isNoGuide As Boolean = False

    ''' <summary>
    ''' データ抱える時の情報が破棄されているかを表すフラグ。抱えず遷移する場合にFalseをセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private m_isDataDispose As Boolean = True

    ''' <summary>
    ''' 画面データホルダー
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ShiwakeInputBaseDataHolder As ZaiFwShiwakeInputBaseDataHolder
    ' メニューエリアのデータ格納
    ''' <summary>
    ''' 取得した仕訳情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ShiwakeJishoMeisai As Data.VZaiShiwakeJishoMeisaiData

    ''' <summary>
    ''' 仕訳情報の取得方法を定義する列挙子
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum ShiwakeJishoSyutokuHouhou
        ''' <summary>
        ''' Members take the implicit values 0 to 3 in declaration order. SINKI is therefore also
        ''' the value of any unassigned field of this type. Inserting a member anywhere but the end
        ''' shifts the values of the members after it.
        ''' </summary>
        SINKI   '新規
        COPY    'コピー
        DISP    '参照表示
        RRTSUIOKUCOPY '随訳復元コピー
    End Enum
    ''' <summary>
    ''' 現在の仕訳入力部の誘導上情報を格納する列挙子
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum GuideAreaState
        ''' <summary>
        ''' UnInputArea is 0, so it is the default state.
        ''' Keep it first, or the default state changes.
        ''' </summary>
        UnInputArea    '未入力

        CustomerData   '得意先/仕入先
        BinderySloserm   '製本スロ業務
    End Enum
    ''' <summary>
    ''' 入力情報の内、誘導上入力画面で取得したデータを格納する
    ''' </summary>
    ''' <remarks> </remarks>
    Private backupGuideData As BackupGuideDataState

    ''' <summary>
    ''' 画面がクローズされる直前であるかを表すフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private isClosedEnd As [Boolean]


    ''' <summary>
    ''' 過去月編集不可フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_IsPastNoEdit As Boolean = False

#Region "change color of form"

    ''' <summary>
    ''' The colour fields below are Color.Empty until assigned. Setting this flag without first
    ''' giving them values would apply empty colours.
    ''' </summary>
    Protected isFormColorChange As Boolean = False
    Protected formForeColor As Color
    Protected formBackColor As Color
    Protected formDisabledBackColor As Color
    Protected formDisabledForeColor As Color
    Protected formSingleBorderColor As Color
    Protected formLabelBackColor As Color
    Protected formShiwakeActiveBorderColor As Color

#End Region

#Region "特定課税仕入れ用文字列"
    ''' <summary>
    ''' These two arrays are paired by index and must keep the same length. Entry 0 adds nothing,
    ''' entry 1 adds a prefix with no suffix, and entry 2 opens a bracket that entry 2 of the second
    ''' array closes. A text built from entry 2 therefore reads "[登録番号:" followed by the value and
    ''' "]". When adding an entry, add its counterpart at the same index in both arrays.
    ''' </summary>
    Private tokuteiText1() As String = {"", "[特定]", "[登録番号:"}
    ''' <summary>
    ''' Each entry closes whatever the entry at the same index in the first array opens. Only index
    ''' 2 has a closing bracket; indexes 0 and 1 are empty.
    ''' </summary>
    Private tokuteiText2() As String = {"", "", "]"}
#End Region

#End Region

#Region "定数定義"

    ''' <summary>
    ''' 摘要の最大文字数
    ''' </summary>
    ''' <remarks></remarks>
    Private tekiyoMaxLength As Integer = 72
#End Region

#Region "インボイス対応用"
    ''' <summary>
    ''' 請求区分マスタデータ
    ''' </summary>
    ''' <remarks></remarks>
    Private _SeikyuKbnData As ObjectModel.ReadOnlyCollection(Of ZaiFwSeikyuKbnData)

    ''' <summary>
    ''' Field initialisers run inside New before InitializeComponent. This gateway, the UI logic and
    ''' the objects created in the fields below already exist when the designer code runs, and every
    ''' form instance gets its own.
    ''' </summary>
    Public seikyuKbnLogicGW As New ServiceGateway.ZaiFwSeikyuKbnLogicGW

#End Region

    ''' <summary>
    ''' Fintech用UILogic
    ''' </summary>
    ''' <remarks></remarks>
    Public fintechUILogic As New ZaiFwFintechUILogic

#Region "機能ライセンス"
    ''' <summary>
    ''' 機能ライセンス情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_licenceInfo As New Dictionary(Of String, Boolean)()
#End Region

    Private jalnorexIDThread As System.Threading.Thread
#Region "会社間取引"
    ''' <summary>
    ''' This dictionary starts empty for each form instance. Indexing it with a key it does not hold
    ''' throws instead of returning Nothing.
    ''' </summary>
    Private _backTorihikisakiFilter As New Dictionary(Of String, String)()
#End Region

    ''' <summary>
    ''' プロジェクトマスタ未整備工事仮払金チェックを利用するか？
    ''' </summary>
    ''' <remarks></remarks>
    Private _isProjectMiseiKojiShisyutsukinUseCheck As Boolean = True


#Region "仕訳スタッカー関連"
    ''' <summary>
    ''' Like the items above, this menu exists before InitializeComponent. menuShiwakeStackerOwner
    ''' stays Nothing until something assigns the sheet the menu works on.
    ''' </summary>
    Protected menuShiwakeStacker As New ContextMenuStrip()
    Protected menuShiwakeStackerOwner As JalnorexMultiRowSheetEx
    ''' <summary>
    ''' Lists are grouped under a string key. An unknown key is absent rather than empty, so look it
    ''' up with TryGetValue or ContainsKey before indexing.
    ''' </summary>
    Private menuStackerItem As New Dictionary(Of String, List(Of MenuItem))
    Private menuStackerItemOwner As Control
#End Region

    ''' <summary>
    ''' 請求区分マスタデータ全体(インボイス制度開始前を含む)
    ''' </summary>
    ''' <remarks></remarks>
    Private _SeikyuDataMaster As ObjectModel.ReadOnlyCollection(Of ZaiFwSeikyuKbnData)

    ''' <summary>
    ''' Both dates hold Date.MinValue until assigned. A range test made before that sees a
    ''' zero-width range at the minimum date.
    ''' </summary>
    Private _FromKeikasochi As Date
    ''' <summary>
    ''' The same default applies as for the start date.
    ''' </summary>
    Private _ToKeikasochi As Date

#Region "電卓機能"

    ''' <summary>
    ''' This label is built in the field initialiser, not by the designer, so it exists before
    ''' InitializeComponent. AutoSize is off, so its size must be set explicitly or it keeps the
    ''' default. The text "0." is the display for an empty calculator. If the named font is not
    ''' installed, GDI+ substitutes a default font and the digit widths change.
    ''' </summary>
    Private WithEvents lblCalculatorDisplayKingaku As JalnorexLabel = New Framework.UI.JalnorexLabel() With {.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0F), .AutoSize = False, .BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid, .Text = "0."}
    ''' <summary>
    ''' This count starts at 0 for each form instance.
    ''' </summary>
    Private calculatorEnterCount As Integer = 0
    Private calculatorControl As JalnorexNumericEditor
    ''' <summary>
    ''' A Rectangle starts out empty at 0,0 with zero size. Contains returns False for every point
    ''' until a real area is assigned.
    ''' </summary>
    Private calculatorEqualRectangle As Rectangle

#End Region

    'イベントハンドラ委譲

#Region "他画面連携通知イベント"

#End Region

#Region "仕訳スタッカーイベント"

#End Region
#Region "仕訳削除イベント"
#End Region
#Region "決算消費税区分の変更イベント"
#End Region

    ''' <summary>
    ''' Menu items created in field initialisers are assigned before InitializeComponent runs.
    ''' Because they are WithEvents, any Handles clause on them is wired at that assignment. Nothing
    ''' in this file fixes the order of the items in the menu; that follows the order in which they
    ''' are added to the strip.
    ''' </summary>
    Protected WithEvents menuShiwakeStackerItem1 As New ToolStripMenuItem("仕訳コピー")
    Protected WithEvents menuShiwakeStackerItem2 As New ToolStripMenuItem("コピー仕訳クリア")
    Protected WithEvents menuShiwakeStackerSep1 As New ToolStripSeparator()
    ''' <summary>
    ''' Items 3 and 4 act on the selected rows and are kept apart from the copy items by the
    ''' separator above them.
    ''' </summary>
    Protected WithEvents menuShiwakeStackerItem3 As New ToolStripMenuItem("選択仕訳削除")
    Protected WithEvents menuShiwakeStackerItem4 As New ToolStripMenuItem("選択削除仕訳戻し")

    ''' <summary>
    ''' 消費税設定
    ''' </summary>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False)>
    Public ShohizeiSetting As Zai.Fw.Data.ZaiShohizeiSetting

End Class
