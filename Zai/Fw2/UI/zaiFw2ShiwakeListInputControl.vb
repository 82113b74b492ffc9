' Defines the state of a user control for entering journal entries, and how that control is
' disposed. Dispose releases the designer's component container first and then hands over to the
' base control. The fields hold the control's working data: the target of the calculator, tax and
' rate settings, the master data shown as candidates, the date limits for input, and undo values.
' They also hold the data for imported bank, receipt and shared-import entries. Some of the import
' fields are public so that the hosting screen can assign them before the control uses them.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports GrapeCity.Win
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Events
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.Input.Forms.Bindings
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.WorkBook
Imports GrapeCity.Win.WorkBook.CellModels
Imports GrapeCity.Win.WorkBook.CellStyles
Imports GrapeCity.Win.WorkBook.Extensions
Imports GrapeCity.Win.WorkBook.Formulas
Imports System.Collections.ObjectModel
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base class still disposes itself even if disposing the child
        ' components throws an exception.
        Try
            ' When disposing is False, the call comes from the finalizer, and other managed
            ' objects must not be touched then. The components container can also be Nothing if
            ' the designer never created any components, so both conditions are checked.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container disposes every component that was added to it, such as
                ' timers or tooltips that the designer registered.
                components.Dispose()
            End If
        Finally
            ' This runs on every path through the method, so the base user control always gets to
            ' release its own handles and resources.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。

#Region "変数定義"
    ''' <summary>電卓対象コントロール</summary>
    Private calculatorControl As MPosition
    ''' <summary>電卓イコールマーク位置</summary>
    Private calculatorEqualRectangle As Rectangle
    ''' <summary>消費税区分計算対象外</summary>
    Protected Const kariShohizeiKbnError As Integer = 60
    ''' <summary>消費税区分計算対象外</summary>
    Protected Const kashiShohizeiKbnError As Integer = 960

#Region "定数"
    ''' <summary>状態値「重複確認」</summary>
    Private Const StatusDuplicateCheck As String = "重複確認"
    ''' <summary>状態値「上書」</summary>
    Private Const StatusOverWrite As String = "上書 確認:F7"
    ''' <summary>状態値「解析不能」</summary>
    Private Const StatusUnableAnalyze As String = "解析不能"
#End Region

#End Region

#Region "@プロパティ"
#Region "コントロール内共有プロパティ"
    ''' <summary>コントロール使用データクラス</summary>
    Private controlData As ZaiFw2ShiwakeListInputControlData

    ''' <summary>選択科目の予算設定</summary>
    Private m_YosoShikibetsuShohizeiKbn As ZaiYosoShikibetsuData

    ''' <summary>預け金の消費税区分内部ID</summary>
    Private m_KariukeShohizeiNaibuID As Integer
    ''' <summary>仮払金の消費税区分内部ID</summary>
    Private m_KaribaraiShohizeiNaibuID As Integer
    ''' <summary>諸口の貸方勘定の内部ID</summary>
    Private m_ShokuchiKanjoNaibuID As Integer
    ''' <summary>複合仕訳貸借合計の内部ID</summary>
    Private m_FukugoKanjoNaibuID As Integer


    ''' <summary>決算書著保留科目の内部ID</summary>
    Private m_RangeShuekiKamokuNaibuID As List(Of Integer)

    ''' <summary>請求区分マスタデータクラス　Collection（補助科目候補表示のため）</summary>
    Private _SeikyuDataMaster As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)

    ''' <summary>税率リスト</summary>
    Private zeiritsuListData As ZaiFwZeiritsuListData()

    '2014/01/20 ADD
    ''' <summary>月末日</summary>
    Private yokkiToDate As Date

    '2014/01/20 クリア時の開始日を退避 ADD
    ''' <summary>仕訳入力を許可する日付</summary>
    Private shiwakeInputStartDate As Date

    '2014/07/18 仮払戻しのタイミング 追加 ADD

    ''' <summary>処理中ダイアログ</summary>
    Private frmProgress As JalnorexProgressDialog

#Region "B-CHANCE事前計上・仮払戻し"
    ''' <summary>小物先追加ダイアログデータ</summary>
    Private dmmyKomonsakiInfo As CmmKomonsakiInfoData

    ''' <summary>小物先追加ダイアログデータ</summary>
    Private dmmyEarlyShohizei As CmmKomonsakiEarlyShohizeiInfoData
#End Region

#Region "科目入力補助用"
    ''' <summary>科目入力時のIMEモード</summary>
    Private kamokuImeMode As ImeMode

#End Region

#Region "科目直接入力・科目固定入力用"

    ''' <summary>データ層システム区分</summary>
    ''' <remarks></remarks>
    Private m_SystemKbn As Framework.Data.FwkConst.ZaiSystemKbn

#End Region

    '2014/02/06 予測機能追加 ADD
#Region "科目候補"
#End Region

#End Region


#Region "消費税区分"

    '仕訳画面の計算ロジックで計算できないケースの場合の救済措置としての課税区分基づく消費税初期値設定ロジック（旧版２）へのI/F（画面側）
#End Region

    '金額関連の入力ロジック
    Private m_ShiwakeKingakuInputControlData As ZaiFwShiwakeKingakuInputControlData

    '補助入力時に摘要を自動入力する機能で使用 ADD
#Region "補助摘要自動入力機能"
#End Region

    '2014/02/06 予測機能追加 ADD
#Region "2014/02/06 予測機能追加 ADD"
    ''' <summary>請求区分マスタデータクラス</summary>
    Private seikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)
#End Region

    '2014/02/13 VACS2 伝票日付の変更に伴う日付自動設定 ADD

    ''' <summary>消費税設定</summary>
    Private _shohizeiSetting As ZaiShohizeiSetting

    ''' <summary>会計年度の表示フィルタ</summary>
    Private _shiwakeView As DataView

    ''' <summary> インボイス経過措置のため期間</summary>
    Private _invoiceKeikasochiFrom As Date

    ''' <summary> インボイス経過措置のため期間</summary>
    Private _invoiceKeikasochiTo As Date

    ''' <summary>beforeTekiyoValue</summary>
    Private beforeTekiyoValue As String

    ''' <summary>ESCキー押下時の仕訳単位値クラス</summary>
    Private escUndoValue As EscUndoData?

    'El-Tabelle_未経験科目 #14970 ADD Start 2021/10/22
    'El-Tabelle_未経験科目 #14970 ADD End 2021/10/22

#Region "イベント定義"
    '20170713 日付型の互換対応

    ''' <summary>FinTech情報</summary>
    Private _FintechInfoResult As ZaiFwFintechInfoResultModel

#End Region

    ''' <summary>
    ''' The attribute hides this public field from designer property browsing. The hosting screen
    ''' assigns its own logic instance here, so the control shares that instance instead of creating
    ''' one.
    ''' </summary>
    <Browsable(False)>
    <Description("入力画面モード[ReceiptImportMode]が[ReceiptImportMode]又は[BankFileImportMode]の場合は、画面でインスタンスしたものを設定します。")>
    Public fintechUILogic As ZaiFwFintechUILogic
    ''' <summary>
    ''' Holds the extension data for the journal slip. It starts as Nothing, unlike the two
    ''' dictionaries around it, which are created when the control is constructed.
    ''' </summary>
    Private _ShiwakeExtensionData As ZaiShiwakeDenpyoExtensionData

    ''' <summary> 画像解析指示データ</summary>
    Private _ImageAnalysisInstructData As Dictionary(Of String, ZaiFw2FintechAnalysisInstructData) = New Dictionary(Of String, ZaiFw2FintechAnalysisInstructData)

    ''' <summary>
    ''' Created empty when the control is constructed, so entries can be added by string key without
    ''' a null check. Because it is a public field, a caller can also replace the whole dictionary.
    ''' </summary>
    <Browsable(False)>
    <Description("通帳カード明細取込時、フィードバックを行うための解析データを設定します。")>
    Public AnalysisFeedBackData As Dictionary(Of String, ZaiFwFintechAnalysisResultModel) = New Dictionary(Of String, ZaiFwFintechAnalysisResultModel)

    ''' <summary>
    ''' Holds the receipt data that has been reverse-converted from the candidate settings. It stays
    ''' Nothing until it is assigned.
    ''' </summary>
    Private _FintechYosoReverseConvertReceiptData As ZaiFintechYosoReverseConvertReceiptData

    ''' <summary>
    ''' Holds the accounting data returned by a shared import. It stays Nothing until an import
    ''' result is assigned.
    ''' </summary>
    Private _ShaerdImportData As ZaiFwSharedImportResultAccountingDataModel

    ''' <summary>
    ''' Holds the list of shared-import data that the imported entries come from. It starts as
    ''' Nothing.
    ''' </summary>
    Private _SharedImportDataList As CZaiSharedImportDataListData

    ''' <summary>
    ''' This is a value-type enumeration, so it is never Nothing. It holds the enumeration's default
    ''' value until an import service type is set.
    ''' </summary>
    Private _SharedImportServiceType As ZaiFwConst.SharedImport.ServiceType

    ''' <summary>取込データ選択グループ情報</summary>
    Private _SharedImportGroupModel As Zai.Fw.Data.ZaiFwSharedImportDataSelectGroupModel

    ''' <summary>共通入力取込のマッピングデータ</summary>
    Private _SharedImportMapping As ZaiSharedImportMappingData


    ''' <summary>
    ''' Keeps the journal slip that was produced by the shared import. It starts as Nothing.
    ''' </summary>
    Private _SharedImportImportedShiwakeDenpyo As VZaiShiwakeDenpyoData

    ''' <summary>業種区分</summary>
    Private _IndustryType As String = String.Empty

    ''' <summary>
    ''' A Boolean field starts as False, so the import check counts as passed until some code sets
    ''' this flag to True.
    ''' </summary>
    Private _IsImportCheckError As Boolean

#End Region

End Class
