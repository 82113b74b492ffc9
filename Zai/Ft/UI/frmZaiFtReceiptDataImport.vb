' Declares the controls, constants, state fields and native entry points of the receipt data
' import form, plus its constructor and Dispose. The form derives from frmZaiFwFormBase and
' implements IMessageFilter: the constructor builds the controls and then registers the instance
' with Application so it sees queued messages before any control does, and Dispose unregisters it.
' The private fields hold state shared by the form's handlers: flags for loading, import, AI
' analysis and closing, cached account rows, worker threads, delegates bound to SetAnalysisResult
' and ShowExceptionMessage, and local folder paths. The Win32 declarations let the form read and
' dispatch queued messages itself and flash its window.
Imports System.Drawing
Imports System.Windows.Forms
Imports System.IO
Imports System.Text
Imports System.Runtime.InteropServices
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.SharedImport
Imports System.Threading
Imports System.Collections.Generic
Imports Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx2
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

''' <summary>
''' 受領書データ取込画面
''' </summary>
''' <remarks></remarks>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZaiFtReceiptDataImport
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase
    Implements IMessageFilter

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The splitters and the upper and zoom-image panels are Protected Friend, so derived forms can
    ''' reach them; the remaining controls are Friend only.
    ''' </summary>
    Friend WithEvents pnlMain As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Protected Friend WithEvents splHorizontal As Jalnorex.Ixvorio.Framework.UI.JalnorexSplitter
    Protected Friend WithEvents pnlUpper As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Protected Friend WithEvents splVertical As Jalnorex.Ixvorio.Framework.UI.JalnorexSplitter
    Protected Friend WithEvents pnlZoomImage As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents gboZoom As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlUnder As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlUpperRight As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents picZoomImage As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZoomPictuerBox
    Friend WithEvents dgdDataList As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx2
    Friend WithEvents uclShiwakeInput As Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ShiwakeListInputControl

#Region "クラス定数宣言"

    ''' <summary>
    ''' メッセージキューからメッセージを取り除く際の削除オプション
    ''' </summary>
    ''' <remarks></remarks>
    Private Const PM_REMOVE As Integer = &H1

    ''' <summary>
    ''' WM_PAINTメッセージのID
    ''' </summary>
    ''' <remarks></remarks>
    Private Const WM_PAINT As Integer = &HF

    ''' <summary>
    ''' サムネイル時の画像幅(PSC を想定)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const thumbnailImageWidth As Double = 130

    ''' <summary>
    ''' サムネイル時の画像高さ(PSC を想定)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const thumbnailImageHeight As Double = 165

    ''' <summary>
    ''' サーバーへのアップロード時の画像最大長 PSCの縦横で解像度が高い方を想定
    ''' </summary>
    ''' <remarks></remarks>
    Private Const serverUpImageMaxSize As Integer = 2048

    ''' <summary>
    ''' アップロードする受領書画像ファイルの最大サイズ(50MB)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const imageFileMaxSize As Long = 50 * 1024 * 1024

#Region "勘定奉行連携用定数"
    ''' <summary>
    ''' 摘要の区切り文字
    ''' </summary>
    ''' <remarks></remarks>
    Private separator As String = "¦"
#End Region

    ''' <summary>
    ''' 読み込むPDFのdpi値
    ''' </summary>
    ''' <remarks></remarks>
    Public PDF_DPI As Integer = 300
#End Region

#Region "クラス変数宣言"
#Region "勘定奉行連携"
    ''' <summary>
    ''' Six entries: index 0 is an empty string and each other entry starts with a colon, so any
    ''' index used to read it must stay within 0 to 5.
    ''' </summary>
    Private _accbook_SetType As New List(Of String) From {"", ":科目照合", ":科目補正", ":費用指示", ":科目重複", ":摘要照合"}

    ''' <summary>
    ''' 勘定奉行連携の排他フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private hasExclusion As Boolean = False
#End Region

    ''' <summary>
    ''' Fintech用UIロジック
    ''' </summary>
    ''' <remarks></remarks>
    Private fintechUILogic As New ZaiFwFintechUILogic

    ''' <summary>
    ''' 受領書取込データ
    ''' </summary>
    ''' <remarks></remarks>
    Private receiptImportData As ZaiFtReceiptImportData

    ''' <summary>
    ''' 初期読込フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private isload As Boolean = True

    ''' <summary>
    ''' 取込処理実行フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private isImportCheck As Boolean = False

    ''' <summary>
    ''' 自動マッピング更新フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private isMappingUpdate As Boolean = False

    Private isAnalysisLoopExit As Boolean = False

    ''' <summary>
    ''' 振分のGridセルの値を変更前のパス
    ''' </summary>
    ''' <remarks></remarks>
    Private beforePathSelect As String = String.Empty

    ''' <summary>
    ''' 仮保存して一覧にする場合のFlg（true：一覧に戻る。false：一覧に戻らない）
    ''' </summary>
    ''' <remarks></remarks>
    Private isTempSaveClose As Boolean = False

    ''' <summary>
    ''' 選択2Cellに対して、勘定科目を優先してカラム移動するか(true:優先する、false:優先しない)
    ''' </summary>
    ''' <remarks></remarks>
    Private isRecoveryColumn As Boolean = False


    ''' <summary>
    ''' 新規行を作成した時点でその行にシステムがカーソルを移動させるかどうか
    ''' Trueの場合は行が生成されるときに新しい行にカーソルを移動する
    ''' </summary>
    ''' <remarks></remarks>
    Private isDataListNewMRowPotision As Boolean = False

    ''' <summary>
    ''' 仕訳と領収書の情報をリメイクするフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private isRemakeShiwake As Boolean = False

    ''' <summary>
    ''' 画面が閉じる直前を示すフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private _isClosing As Boolean = False

    ''' <summary>
    ''' 全件にAI解析を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private isAllAnalys As Boolean = True

    ''' <summary>
    ''' AI一括解析処理を高速モードで実行するかどうか
    ''' </summary>
    ''' <remarks></remarks>
    Private isAllAnalysFast As Boolean = False

    ''' <summary>
    ''' AI解析実行上限件数
    ''' </summary>
    ''' <remarks></remarks>
    Private analysFileMaxCount As Integer

    ''' <summary>
    ''' 科目体系ID保持変数 
    ''' </summary>
    ''' <remarks></remarks>
    Private kamokuTaikeiID As Integer

    ''' <summary>
    ''' Starts as Nothing, like shokuchiKanjoRow and fukugoKanjoRow below, so any code reading these
    ''' rows must handle Nothing.
    ''' </summary>
    Private mibaraikinRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing

    ''' <summary>
    ''' 諸口勘定科目
    ''' </summary>
    ''' <remarks></remarks>
    Private shokuchiKanjoRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing
    ''' <summary>
    ''' 複合勘定科目
    ''' </summary>
    ''' <remarks></remarks>
    Private fukugoKanjoRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing

    ''' <summary>
    ''' 仕訳伝票データ
    ''' </summary>
    ''' <remarks></remarks>
    Private shiwakeDenpyoData As VZaiShiwakeDenpyoData = Nothing

    ''' <summary>
    ''' Holds the Date type's default value until it is assigned.
    ''' </summary>
    Private yokkiToDate As Date

    ''' <summary>
    ''' 領収書表示フォーム
    ''' </summary>
    ''' <remarks></remarks>
    Private frmVoucherImage As frmZaiFwVoucherImage

    ''' <summary>
    ''' 顧問先ライブラリフォルダのパス
    ''' </summary>
    ''' <remarks></remarks>
    Private m_KomonsakiLibraryFolderPath As String = String.Empty

    ''' <summary>
    ''' 作業用ローカルのベースパス
    ''' </summary>
    ''' <remarks></remarks>
    Private workPath As String = String.Empty

    ''' <summary>
    ''' ディクショナリファイルのパス
    ''' </summary>
    ''' <remarks></remarks>
    Private _vectorPath As String = String.Empty

    ''' <summary>
    ''' 業種情報
    ''' </summary>
    ''' <remarks></remarks>
    Private industryType As String = String.Empty

    ''' <summary>
    ''' AI解析ロジックの解析が終わったファイルにログを出力するか
    ''' </summary>
    ''' <remarks></remarks>
    Private isAnalysisLogOut As Boolean = False

    'AI解析時間計測用
    Private analysisStopWatch As Stopwatch

    ''' <summary>
    ''' 消費税ロジック用仕訳データテーブル
    ''' </summary>
    ''' <remarks></remarks>
    Private shohizeiLogicShiwakeDs As ZaiShiwakeDenpyoData = New ZaiShiwakeDenpyoData
    ''' <summary>
    ''' 消費税ロジック用仕訳データ行
    ''' </summary>
    ''' <remarks></remarks>
    Private shohizeiLogicShiwakeRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = shohizeiLogicShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow

    ''' <summary>
    ''' AI解析スレッド
    ''' </summary>
    ''' <remarks></remarks>
    Private threadAnalysis As Thread = Nothing

    ''' <summary>
    ''' 解析結果を表示するデリゲート
    ''' </summary>
    ''' <remarks></remarks>
    Private setAnalysisResultDelegate As New delegateSetAnalysisResult(AddressOf SetAnalysisResult)

    ''' <summary>
    ''' 例外メッセージを表示するデリゲート
    ''' </summary>
    ''' <remarks></remarks>
    Private showExceptionMessageDelegate As New delegateShowExceptionMessage(AddressOf ShowExceptionMessage)

    ''' <summary>
    ''' Starts False as the Boolean default; seikyuLogicGW on the next line is created together with
    ''' the form.
    ''' </summary>
    Private isMainInput As Boolean
    Private seikyuLogicGW As New ZaiFwSeikyuKbnLogicGW

    ''' <summary>
    ''' インボイス経過措置の開始日
    ''' </summary>
    ''' <remarks></remarks>
    Private invoiceKeikasochiFrom As Date

    ''' <summary>
    ''' インボイス経過措置の終了日
    ''' </summary>
    ''' <remarks></remarks>
    Private invoiceKeikasochiTo As Date

    ''' <summary>
    ''' 課税貨物として扱う課税区分のリスト
    ''' </summary>
    ''' <remarks></remarks>
    Protected KazeiKbnKamotsuList As New List(Of Integer) From {45, 55, 65}

    ''' <summary>
    ''' Both widths start at -1, a value no measured width can take, so a negative value means the
    ''' width has not been set yet.
    ''' </summary>
    Private dateWidthWareki As Integer = -1
    Private dateWidthSeireki As Integer = -1

    ''' <summary>
    ''' スレッド制御
    ''' </summary>
    ''' <remarks></remarks>
    Private initDataThread As Threading.Thread
    ''' <summary>
    ''' Nothing until a thread object is assigned, as with initDataThread, so callers must check
    ''' before joining or testing it.
    ''' </summary>
    Private initSuitochoThread As Threading.Thread
    ''' <summary>
    ''' 出納帳の推定処理をスキップするか
    ''' </summary>
    ''' <remarks></remarks>
    Private isSkipSuitochoGuess As Boolean = False
    ''' <summary>
    ''' PDFファイルの情報
    ''' </summary>
    ''' <remarks></remarks>
    Private interruptPDFData As New System.Collections.Concurrent.BlockingCollection(Of PdfImageData)

    ''' <summary>
    ''' 日付処理ユーティルクラス
    ''' </summary>
    ''' <remarks></remarks>
    Private dateUtil As New DateUtil()

    ''' <summary>
    ''' サーバーにアップロードするサービス
    ''' </summary>
    ''' <remarks></remarks>
    Private ServiceType As ZaiFwConst.SharedImport.ServiceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt

#Region "SharePoint関連"

    ''' <summary>
    ''' Built once per form instance and ReadOnly: the machine-wide common application data folder
    ''' plus a fixed subfolder, so it is shared by every user of the machine rather than held per
    ''' user.
    ''' </summary>
    Private ReadOnly remoteTempBasePath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "ePAP_Fintech")

#End Region

    ''' <summary>
    ''' 一括取込の結果を格納する画像リスト
    ''' </summary>
    ''' <remarks></remarks>
    Private imageAnalysisNumber As New List(Of String)

    ''' <summary>
    ''' Declared WithEvents so Click handlers can bind through Handles clauses; the items are
    ''' created with the form but are not added to mnuListMenu here.
    ''' </summary>
    Private WithEvents mnuListCheckItem As New ToolStripMenuItem("選択仕訳の取込チェックを付ける")
    Private WithEvents mnuListUnCheckItem As New ToolStripMenuItem("選択仕訳の取込チェックを外す")
    ''' <summary>
    ''' Not WithEvents, so none of its own events can be bound with Handles clauses.
    ''' </summary>
    Private mnuListMenu As New ContextMenuStrip

    ''' <summary>
    ''' The Shift_JIS encoding is resolved once per form instance, so every use shares the same
    ''' Encoding object.
    ''' </summary>
    Private sJIS As Encoding = Encoding.GetEncoding("Shift_Jis")

    ''' <summary>
    ''' Public and not created here, so it stays Nothing until some code assigns it.
    ''' </summary>
    Public lockManager As FileLockManager

    Private myProgress As JalnorexProgressDialog

    ''' <summary>
    ''' Created together with the form and declared WithEvents so its events can be handled through
    ''' Handles clauses; isNotifyBalloonShownEvent below starts False.
    ''' </summary>
    Private WithEvents notifyBalloonIcon As New NotifyIcon

    Private isNotifyBalloonShownEvent As Boolean = False
    ''' <summary>
    ''' Starts as Nothing; code using the taskbar progress controller must check for Nothing first.
    ''' </summary>
    Dim taskbar As ITaskbarProgressController = Nothing

    ''' <summary>
    ''' IntPtr.Zero marks that no menu handle is held.
    ''' </summary>
    Private MenuHandle As IntPtr = IntPtr.Zero

#End Region

#Region "Win32 API"

    ''' <summary>
    ''' Flags for FLASHWINFO.dwFlags: 0 stops flashing, 1 flashes the caption, 2 the taskbar button,
    ''' and 3 is 1 Or 2, so both flash.
    ''' </summary>
    Private Const FLASHW_STOP As UInteger = 0UI
    Private Const FLASHW_CAPTION As UInteger = 1UI
    Private Const FLASHW_TRAY As UInteger = 2UI
    Private Const FLASHW_ALL As UInteger = 3UI
    ''' <summary>
    ''' 12 makes the window flash until it comes to the foreground; it is combined with a flag
    ''' above, e.g. FLASHW_ALL Or FLASHW_TIMERNOFG gives 15.
    ''' </summary>
    Private Const FLASHW_TIMERNOFG As UInteger = 12UI

    ''' <summary>
    ''' System.Drawing.Point has two Int32 fields, so passing it by value matches the native POINT
    ''' layout this function expects.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="WindowFromPoint")> _
    Private Shared Function WindowFromPoint(ByVal pt As Point) As IntPtr
    End Function

    ''' <summary>
    ''' Sends synchronously: the call returns only once the target window's procedure has handled
    ''' the message.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SendMessage")> _
    Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wp As IntPtr, ByVal lp As IntPtr) As IntPtr
    End Function

    ''' <summary>
    ''' An hWnd of 0 checks every window of the calling thread; passing WM_PAINT as both filter
    ''' bounds limits the check to paint messages, and PM_REMOVE takes any found message out of the
    ''' queue.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="PeekMessage", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function PeekMessage(<Out()> ByRef lpMsg As NativeMessage, ByVal hWnd As Integer, ByVal wMsgFilterMin As Integer, ByVal wMsgFilterMax As Integer, ByVal wRemoveMsg As Integer) As Boolean
    End Function

    ''' <summary>
    ''' Unlike PeekMessage, this blocks until a matching message arrives and returns False when it
    ''' retrieves WM_QUIT.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="GetMessage", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function GetMessage(<Out()> ByRef lpMsg As NativeMessage, ByVal hWnd As Integer, ByVal wMsgFilterMin As Integer, ByVal wMsgFilterMax As Integer) As Boolean
    End Function

    ''' <summary>
    ''' Passes a message taken from the queue to its window procedure; pairing it with PeekMessage
    ''' or GetMessage lets pending messages be handled outside the normal loop.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="DispatchMessage", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function DispatchMessage(<Out()> ByRef lpMsg As NativeMessage) As IntPtr
    End Function

    ''' <summary>
    ''' FLASHWINFO is passed ByRef, and its cbSize field must hold the structure's size in bytes for
    ''' the call to accept it.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="FlashWindowEx")> _
    Private Shared Function FlashWindowExNative(ByRef pwfi As FLASHWINFO) As Boolean
    End Function

#End Region

    Public Sub New()
        InitializeComponent()
        ' Registration comes after InitializeComponent, so the filter is active only once all
        ' controls exist; from here on PreFilterMessage sees every message the application thread
        ' takes off the queue.
        Application.AddMessageFilter(Me)
    End Sub

    'Form は Dispose をオーバーライドしてコンポーネントのリストをクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing when no designer component needed a container, so it is only
        ' disposed when present.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
        ' Removal pairs with AddMessageFilter in the constructor; without it Application keeps a
        ' reference to the disposed form and keeps passing it messages.
        Application.RemoveMessageFilter(Me)
    End Sub

End Class
