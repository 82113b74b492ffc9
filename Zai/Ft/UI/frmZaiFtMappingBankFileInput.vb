' Declares the fields, controls and cleanup for a form that maps bank-file data to account
' subjects. The fields hold loaded settings and tax data, the current selection, and state flags,
' and each starts as its declared default. A hidden borderless form hosting a list box serves as a
' drop-down. The constructor builds the designer controls, and Dispose releases the designer
' container before the base form's resources.
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports Jalnorex.Ixvorio.Framework.UI.Util
Imports GrapeCity.Win.ElTabelle
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw.Data.General
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.UIUtil
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports System.Collections.ObjectModel


''' <summary>
''' frmZaiFtMappingBankFileInput
''' </summary>
Partial Public Class frmZaiFtMappingBankFileInput
    Inherits frmZaiFwFormBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dgdKamokuMapping As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents guiHojo As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwHojoKamokuGuide
    Friend WithEvents guiBumon As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwBumonGuide
    Friend WithEvents cboInOutKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents lblInOutKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblAccountKamokuHojo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    ''' <summary>
    ''' Declared Private where its neighbours are Friend, so only this class can reach it, while
    ''' WithEvents still lets its events bind to handlers here.
    ''' </summary>
    Private WithEvents uclAccountKamokuHojo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents lblKamokuHyojiName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents guiKazei As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKazeiKbnGuide
    Friend WithEvents guiKamoku As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKamokuGuide

    ''' <summary>ウィンドウメッセージ:WM_SYSCOMMAND</summary>
    Private Const WM_SYSCOMMAND As Integer = &H112
    ''' <summary>ユーザー操作:閉じる</summary>
    Private Const SC_CLOSE As Integer = &HF060

#Region "フィールド"

    ''' <summary>金融機関連携マッピングデータ</summary>
    Private bankFileMappingData As ZaiFtMappingBankFileData
    ''' <summary>財務基本情報データ</summary>
    Private basicInfo As ZaiBasicInfoData
    Private fintechInfoData As ZaiFintechInfoData
    Private komonsakiEarlyShohizeiData As CmmKomonsakiEarlyShohizeiInfoData

    ''' <summary>金融機関連携マッピングデータ（Data）</summary>
    Private mappingBankFileData As ZaiFintechMappingBankFileData

    ''' <summary>部門管理使用フラグ</summary>
    Private isBumonUsing As Boolean
    ''' <summary>プロジェクト管理使用フラグ</summary>
    Private isProjectUsing As Boolean

    ''' <summary>
    ''' Selection state starts at -1 for the two IDs and an empty string for the category until a
    ''' value is assigned.
    ''' </summary>
    Private currentAccountKamokuNaibuID As Integer = -1
    Private currentAccountHojoNaibuID As Integer = -1
    Private currentInOutKbn As String = String.Empty

    ''' <summary>
    ''' The prior cell position and its text are kept as a pair, with the text starting empty.
    ''' </summary>
    Private beforeCell As New MPosition
    Private beforeText As String = String.Empty

    ''' <summary>
    ''' Created with the form and declared WithEvents, so its events can be handled here for the
    ''' form's whole lifetime.
    ''' </summary>
    Private WithEvents Furigana As New GrapeCity.Win.ElTabelle.ImeHandler

    Private isFormLoadComplete As Boolean = False

    ''' <summary>
    ''' The encoding is created once and reused, so Shift-JIS byte counts come from one instance; a
    ''' full-width character counts as two bytes, so a five-character full-width string measures
    ''' ten.
    ''' </summary>
    Private shiftjis As Encoding = Encoding.GetEncoding("Shift-jis")

    ''' <summary>
    ''' The two flags both start False.
    ''' </summary>
    Private isClosing As Boolean = False

    Private isLeaveProc As Boolean = False

    Private fintechUILogic As New ZaiFwFintechUILogic
    ' クレジットかどうか
    Private IsCredit As Boolean
#End Region

#Region "スターターからの移行変数"
    Private yokkiToDate As Date
    ''' <summary>入力区分情報取得リスト</summary>
    Private inputKbnList As New Dictionary(Of String, String)
    ''' <summary>請求区分情報取得リスト</summary>
    Private seikyuKbnList As New Dictionary(Of String, ZaiFwSeikyuKbnData)

    Private zeiritsuKbnList As ZaiFwZeiritsuListData()
    ''' <summary>マッピング情報を保持するDatableView</summary>
    Private m_mappingView As DataView

#Region "サービスゲートウェイ"
    ''' <summary>請求区分マスタ</summary>
    Private seikyuKbnLogicGW As New ZaiFwSeikyuKbnLogicGW

#End Region

    ''' <summary>請求区分</summary>
    Private seikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)

    Private komonsakiInfoData As CmmKomonsakiInfoData

    ''' <summary>入出力区分マスタ設定データ</summary>
    Private InputKbnNameData As ZaiKbnNameInfoData

    ''' <summary>税率マスタ設定データ</summary>
    Private ZeiritsuData As ZaiZeiritsuData

    ''' <summary>インボイス特例設定データ</summary>
    Private InvoiceTokureiData As ZaiInvoiceTokureiInfoData

    ''' <summary>消費税関連の設定値を管理します。</summary>
    Private _shohizeiSetting As ZaiShohizeiSetting
#End Region

    ''' <summary>
    ''' Never shown in the taskbar, has no border and starts hidden at 100 by 100 pixels, so it can
    ''' act as a free-floating drop-down panel.
    ''' </summary>
    Private DropDownListFrom As New FormEx With {
        .ShowInTaskbar = False,
        .FormBorderStyle = Windows.Forms.FormBorderStyle.None,
        .Visible = False,
        .Size = New System.Drawing.Size(100, 100)
    }
    ''' <summary>
    ''' TabStop False keeps the list out of the tab order.
    ''' </summary>
    Private DropDownListbox As New System.Windows.Forms.ListBox With {
        .Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!),
        .TabStop = False
    }
    Private indexDictionary As Dictionary(Of CellName, CellPosition)

    ''' <summary>
    ''' InitializeComponent must run first so the designer controls exist before any later setup
    ''' touches them.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        Me.InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, and the Nothing check
        ' covers a form whose designer created no container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed in every case, whether or not the container existed.
        MyBase.Dispose(disposing)
    End Sub

End Class
