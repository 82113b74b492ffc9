Imports System.Runtime.InteropServices
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports GrapeCity.Win.Input

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFtReceiptDataImportThumbnail
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase
    Implements System.Windows.Forms.IMessageFilter

    'frm画面がDisposeを上書きします。コンポーネント一覧をクリーンアップするために使用します。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
        System.Windows.Forms.Application.RemoveMessageFilter(Me)

    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblFolder As ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlFolder As JalnorexPanel
    Friend WithEvents optPath1 As JalnorexRadioButton
    Private WithEvents cboAiteKamoku As JalnorexComboEditor
    Friend WithEvents lblAiteKamoku As ZaiFwEqualLayoutWithColon
    Friend WithEvents optPath0 As JalnorexRadioButton
    Friend WithEvents pnlAiteKamoku As JalnorexPanel
    Protected Friend WithEvents pnlUpper As JalnorexPanel
    Friend WithEvents pnlUpperRight As JalnorexPanel
    Friend WithEvents pnlThumbnail As JalnorexFlowLayoutPanel
    Protected Friend WithEvents splVertical As JalnorexSplitter
    Protected Friend WithEvents pnlZoomImage As JalnorexPanel
    Friend WithEvents gboZoom As JalnorexGroupBox
    Friend WithEvents picZoomImage As ZaiFwZoomPictuerBox
    Friend WithEvents pnlAllAnalys As JalnorexPanel
    Friend WithEvents chkAllAnalys As JalnorexCheckEditor

    Private Const PM_REMOVE As Integer = 1
    Private Const WM_PAINT As Integer = &HF
    Private Const GWL_HWNDPARENT As Integer = -8
    Private Const thumbnailImageWidth As Double = 130
    Private Const thumbnailImageHeight As Double = 140
    Private Const serverUpImageMaxSize As Integer = 2048

    Private base64InverseRatio As Double = 0.6666666666666666
    Private imageFileMaxSize As Long = CLng(6291456.0 * base64InverseRatio)
    Private pdfMaxPage As Integer = 19
    Private fintechUILogic As ZaiFwFintechUILogic = New ZaiFwFintechUILogic()
    Public imageAnalysisInstructData As Dictionary(Of String, ZaiFw2FintechAnalysisInstructData)
    Public imageAnalysisNumber As List(Of String)
    Private isload As Boolean = True
    Private isImageThumbnailLoopExit As Boolean = False
    Private isImageThumbnailLoopAbort As Boolean = False
    Private beforePathSelect As String = String.Empty
    Private imagePage As Integer = 1
    Private imagePageMaxCount As Integer = 100
    Private activeThumbnail As ZaiFtFintechThumbnailControl = Nothing
    Private frmVoucherImage As frmZaiFwVoucherImage
    Private sha256 As System.Security.Cryptography.SHA256CryptoServiceProvider = New System.Security.Cryptography.SHA256CryptoServiceProvider()
    Private imageDuplicationList As Dictionary(Of String, Integer) = New Dictionary(Of String, Integer)()
    Private m_maxThumbnailSelectionIndexCount As Integer = 0
    Private m_LocalFolderPath As String = String.Empty
    Private m_KomonsakiLibraryFolderPath As String = String.Empty
    Private smartImageCutPath As String = String.Empty
    Private postList As List(Of ZaiFwFintechFormPostFile)
    Private LastFileChangePath As String = ""
    Private LastFileChangeDate As DateTime = DateTime.MinValue
    Private industryType As String = String.Empty
    Private fixGuideThumbnailText As String = String.Empty
    Private fixGuideThumbnailMovePageText As String = String.Empty
    Private thumbnailQueue As Queue(Of String) = New Queue(Of String)()
    Private thumbnailGetReadyList As Dictionary(Of String, ZaiFtFintechThumbnailControl) = New Dictionary(Of String, ZaiFtFintechThumbnailControl)()
    Private pdfConvInterrupt As List(Of String) = New List(Of String)()
    Private watcher As System.IO.FileSystemWatcher = Nothing
    Private threadImageThumbnail As System.Threading.Thread = New System.Threading.Thread(AddressOf ThumbnailImageLoad)
    Private thumbnailContorlImageDelegate As delegateSetThumbnailContorlImage = New delegateSetThumbnailContorlImage(AddressOf SetThumbnailContorlImage)
    Private IsShowPostToolTip As Boolean = False
    Private myTipInfo As BalloonTipInfo = New BalloonTipInfo()
    Private WithEvents myballoonTip As BalloonTip = New BalloonTip With {.UseFading = False}
    Private _overlay As SelectionOverlay
    Private _multiSelected As List(Of ZaiFtFintechThumbnailControl) = New List(Of ZaiFtFintechThumbnailControl)()

    <DllImport("user32.dll", EntryPoint:="WindowFromPoint")> _
    Private Shared Function WindowFromPoint(ByVal pt As System.Drawing.Point) As IntPtr
    End Function

    <DllImport("user32.dll", EntryPoint:="SendMessage")> _
    Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wp As IntPtr, ByVal lp As IntPtr) As IntPtr
    End Function

    <DllImport("user32.dll", EntryPoint:="PeekMessage", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function PeekMessage(<Out()> ByRef lpMsg As NativeMessage, ByVal hWnd As Integer, ByVal wMsgFilterMin As Integer, ByVal wMsgFilterMax As Integer, ByVal wRemoveMsg As Integer) As Boolean
    End Function

    <DllImport("user32.dll", EntryPoint:="GetMessage", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function GetMessage(<Out()> ByRef lpMsg As NativeMessage, ByVal hWnd As Integer, ByVal wMsgFilterMin As Integer, ByVal wMsgFilterMax As Integer) As Boolean
    End Function

    <DllImport("user32.dll", EntryPoint:="DispatchMessage", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function DispatchMessage(<Out()> ByRef lpMsg As NativeMessage) As IntPtr
    End Function

    <DllImport("user32.dll", EntryPoint:="SetWindowLong")> _
    Private Shared Function SetWindowLong(ByVal hWnd As IntPtr, ByVal nIndex As Integer, ByVal dwNewLong As IntPtr) As Integer
    End Function

    Public Sub New()
        InitializeComponent()
        System.Windows.Forms.Application.AddMessageFilter(Me)
    End Sub
End Class
