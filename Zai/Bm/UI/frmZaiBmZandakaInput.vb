' Declares the members of a form derived from frmZaiFwFormBase that lays out department-account
' balances (残高) in two ElTabelle workbooks, one for month-by-month display and one for
' consecutive-month display. The option groups, the period combo and the department, account and
' elapsed-month editors are held WithEvents. The constants fix the index values for display mode,
' display column and month position, and the fields save earlier grid contents, elapsed-month
' values and previous selections. The constructor builds the designer controls, and Dispose
' releases the designer component container before the base form is disposed.
#Region "インポート"

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Setting
Imports Jalnorex.Ixvorio.Framework.Attribute

Imports System.Math
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Adapter
Imports ModelKind = Jalnorex.Ixvorio.Zai.Bm.Data.ZaiBmZandakaInputResultData.ModelKind
Imports Jalnorex.Ixvorio.Zai.Fw2

#End Region

Partial Public Class frmZaiBmZandakaInput
    Inherits frmZaiFwFormBase

#Region "メンバー"
    'フォーム共通変数

    ''' <summary>表示月数に用いる定数</summary>
    Private Const TsukiBetsu As Integer = 0

    ''' <summary>表示月数に用いる定数</summary>
    Private Const Rengetsu As Integer = 1

    ''' <summary>表示列に用いる定数</summary>
    Private Const Touki As Integer = 1

    ''' <summary>表示列に用いる定数</summary>
    Private Const Kishu As Integer = 0

    ''' <summary>表示月Indexに用いる定数</summary>
    Private Const FirstMonth As Integer = 1

    ''' <summary>決算月Indexに用いる定数</summary>
    Private Const KessanTsuki As Integer = 13

    ''' <summary>
    ''' Holds the month character as a text constant; unlike the index constants around it, it is a
    ''' String.
    ''' </summary>
    Private Const MojiTsuki As String = "月"

    ''' <summary>計画単位Indexに用いる定数</summary>
    Private Const Zenzenki As Integer = 3

    ''' <summary>残高入力INデータ</summary>
    Private m_ZaiBmZandakaInputResultData As ZaiBmZandakaInputResultData

    '月数データ
    Private tsukisuData As CZaiTsukisuData

    ''' <summary>基本情報データ</summary>
    Private basicInfoData As ZaiBasicInfoData

    '科目残高データ
    Private cKamokuZandakaData As CZaiBumonZandakaData

    'シート制御用変数
    Private sheetDrawPattern As Integer

    ''' <summary>
    ''' Paired with sheetDrawPattern; both are plain Integers that start at 0 until they are
    ''' assigned.
    ''' </summary>
    Private sheetDataPattern As Integer

    '旧表示年度月データ退避配列
    Private rengetsuKishuZandakaTaihi() As Object

    '旧表示年度月データ退避配列
    Private rengetsuDataTaihi(11, 0) As Object

    '旧表示年度月データ退避配列
    Private rengetsuKessanTsukiTaihi() As Object

    ''' <summary>
    ''' Starts at 0, so until it is assigned it reads as if the first period entry had been saved.
    ''' </summary>
    Private kiKbnSelectIndexTaihi As Integer

    '経過月年度区分、経過月 退避変数
    Private keikaTsukiTaihi As Object
    ''' <summary>
    ''' Both saved elapsed-month values are typed Object and stay Nothing until assigned, so any
    ''' reader must check for Nothing before converting them.
    ''' </summary>
    Private keikaTsukiKiKbnTaihi As Object

    '仕訳入力開始月から月数表示する時の正InputではじめのMinuteKamokuZandakaに表示期首データが入る為、
    '部門科目残高DBの全角期首残高計 - MinuteKamokuZandakaの合計を求める際に引いてやる値を保持する変数
    Private shiwakeInputKaishiTsukisu As Integer

    ''' <summary>
    ''' Starts True, so any check of this flag reports work in progress from construction until the
    ''' flag is cleared.
    ''' </summary>
    Private isExecuting As Boolean = True
    ''' <summary>
    ''' The previous department code starts empty and its internal ID starts at 0, so comparisons
    ''' made before the first department is chosen see no earlier department.
    ''' </summary>
    Private beforeBumonCode As String = String.Empty
    Private beforeBumonNaibuID As Integer

    ''' <summary>
    ''' Starts False, so a freshly built form reports no edits.
    ''' </summary>
    Private isModified As Boolean = False

    ''' <summary>
    ''' 部門科目マスタから遷移された場合のみTrueが入る。
    ''' この値がTrueのときはフォーム表示直後に科目コードにフォーカスを当てる。
    ''' </summary>
    Private atamadashiFlg As Boolean = False

    ''' <summary>
    ''' 経過月を設定した時に発生する配賦計算伝票のある月数。
    ''' </summary>
    Private haifuKeisanSetTsukisu As Integer = -1

    ''' <summary>入力可能セル背景色</summary>
    Private inputColor As Color = SystemColors.Window

    ''' <summary>入力不能セル背景色</summary>
    Private readOnlyColor As Color = Color.FromArgb(220, 210, 255)

    '旧行 '26295
    Private _beforeRengetsuRowIndex As Integer = -1
    ''' <summary>
    ''' Both previous-row fields start at -1, which is never a valid grid row index, so -1 marks
    ''' that no row has been recorded yet.
    ''' </summary>
    Private _beforeTangetsuRowIndex As Integer = -1
#End Region

    ''' <summary>
    ''' InitializeComponent must run first so that the WithEvents controls declared below exist
    ''' before any other setup touches them.
    ''' </summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposes the designer container only when disposing is True; the base Dispose is called
        ' in both cases.
        If disposing Then
            ' components stays Nothing when the designer created no container, so it is checked
            ' before Dispose is called on it.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents allows Handles clauses to bind to these controls.
    ''' </summary>
    Friend WithEvents gpbInputStyle As Framework.UI.JalnorexGroupBox
    Friend WithEvents optInputStyle0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optInputStyle1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbKiKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents cboKiKbn As Framework.UI.JalnorexComboEditor
    Friend WithEvents lblShiwakeInputKaishiTsuki As Framework.UI.JalnorexLabel
    Friend WithEvents gpbInputMethod As Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlInputTanni As Framework.UI.JalnorexPanel
    Friend WithEvents optInputTanni1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optInputTanni0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclCursorIdoSettei As ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlCursorIdoSettei As Framework.UI.JalnorexPanel
    Friend WithEvents uclAtamadashiKamokuCode As ZaiFwKamokuIDTextEditor
    Friend WithEvents uclAtamadashiKamoku As ZaiFwEqualLayoutWithColon
    Friend WithEvents lblShiwakeInputKaishi As Framework.UI.JalnorexLabel
    Friend WithEvents lblMonth As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The two workbooks match the display-mode constants TsukiBetsu = 0 (month-by-month) and
    ''' Rengetsu = 1 (consecutive months).
    ''' </summary>
    Friend WithEvents dgdBumonKamokuZandakaTsuki As WorkBook
    Friend WithEvents dgdBumonKamokuZandakaRengetsu As WorkBook
    Friend WithEvents lblKeikaTsuki As JalnorexLabel
    Friend WithEvents uclBumon As ZaiFwEqualLayoutWithColon
    Friend WithEvents uclBumonCode As ZaiFwBumonIDTextEditor
    Friend WithEvents lblBumonName As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeikaTsukiTanni As Framework.UI.JalnorexLabel
    Friend WithEvents uclKeikaTsuki As ZaiFwTsukiAppointTextEditor
    Friend WithEvents shtBumonKamokuZandakaTsuki As Framework.UI.JalnorexSheetEx

End Class
