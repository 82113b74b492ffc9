' Partial definition of a Windows Forms screen, derived from frmZaiFwFormBase, for importing data
' from one of three shared-import services, each mapped to its title text. It declares the
' designer-held panels, splitters, multi-row sheet, journal-entry input control and zoomable
' picture box. It also holds the screen's working state: the current invoice data and list, image
' paths per invoice key, mapping and import flags, service gateways and a background image thread.
' The constructor must run InitializeComponent before any of these controls are used.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.GridColNo
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.ZaiFwImage
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.Zi10JunerActionType
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.JalnorexStandardButton
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinGrid
Imports System.Linq
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmZaiFtSharedImport
    Inherits Zai.Fw.UI.frmZaiFwFormBase

    ''' <summary>
    ''' Builds every designer control through InitializeComponent; the fields below with
    ''' initializers are set before this body runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Container components are released only on an explicit Dispose (disposing True), not on
        ' finalization, and only if the designer created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in both paths so the base form's own cleanup is never skipped.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlMain As JalnorexPanel
    Friend WithEvents pnlUnder As JalnorexPanel

    Friend WithEvents uclShiwakeInput As Zai.Fw2.UI.ZaiFw2ShiwakeListInputControl
    Protected Friend WithEvents splHorizontal As JalnorexSplitter
    Protected Friend WithEvents pnlUpper As JalnorexPanel
    Friend WithEvents pnlUpperRight As JalnorexPanel
    Protected Friend WithEvents splVertical As JalnorexSplitter
    Protected Friend WithEvents pnlZoomImage As JalnorexPanel
    Friend WithEvents gboZoom As JalnorexGroupBox
    Friend WithEvents picZoomImage As Zai.Fw.UI.ZaiFwZoomPictuerBox
    Friend WithEvents dgdDataList As JalnorexMultiRowSheetEx2
    Friend WithEvents lblImageLoad As JalnorexLabel

#Region "変数"
    ''' <summary>
    ''' Uses the FileDialog.Filter pipe format: three display-text and pattern pairs, with all files
    ''' listed first.
    ''' </summary>
    Private defaultPathFilter As String = "全てのﾌｧｲﾙ|*.*|CSVﾌｧｲﾙ(*.csv)|*.csv|ﾃｷｽﾄﾌｧｲﾙ(*.txt)|*.txt"

    ''' <summary>
    ''' Fixed ceiling of 3 for image-fetch retries; the per-key counters in reTryGetImageCount at
    ''' the end of this region keep counts keyed by string.
    ''' </summary>
    Private Const imageRetryCount As Integer = 3

    ''' <summary>タイトル設定</summary>
    Private ReadOnly DataTypeTitle As New Dictionary(Of Fw.Data.ZaiFwConst.SharedImport.ServiceType, String) From
        {{Fw.Data.ZaiFwConst.SharedImport.ServiceType.SmartStorage, "スマート・ストレージ取込"},
         {Fw.Data.ZaiFwConst.SharedImport.ServiceType.BillOne, "BillOne請求書CSVファイル取込"},
         {Fw.Data.ZaiFwConst.SharedImport.ServiceType.SmartSeikyuKanri, "スマート請求管理データ取込"}
        }

    ''' <summary>
    ''' 現在表示されている請求書データ
    ''' </summary>
    Private sharedImportData As ZaiFtSharedImportData

    ''' <summary>
    ''' 請求書と住い管理お業者用のデータ検索条件（請求書単位にデータを取得できなかった時のデータ検索条件）
    ''' </summary>
    Private smartData As ZaiFwSharedImportResultAccountingDataModel
    ''' <summary>
    ''' 選択された会計連携グループデータ
    ''' </summary>
    Private selectAccuntingData As ZaiFwSharedImportDataSelectGroupModel = Nothing

    ''' <summary>
    ''' 現在表示されている請求書一覧
    ''' </summary>
    Private dataList As New CZaiSharedImportDataListData

    ''' <summary>
    ''' 明細のデータ
    ''' </summary>
    Private shiwakeData As CZaiShiwakeListInputControlUseData
    Private importSelectInfo As ZaiSharedImportSelectInfoData

    ''' <summary>請求書に紐づく画像パス(Key:請求書キー)</summary>
    Private imageList As New Dictionary(Of String, List(Of String))
    ''' <summary>分割した画像のパスリスト</summary>
    Private cutImageList As New Dictionary(Of String, List(Of String))

    Private yokkiToDate As DateTime
    Private industryType As String = String.Empty
    ''' <summary>マッピングされているか</summary>
    Private isDataSet As Boolean = False
    ''' <summary>データが取り込まれているか</summary>
    Private isImport As Boolean = False
    ''' <summary>マッピングが更新されているか</summary>
    Private isMappingUpdate As Boolean = False

    ''' <summary>
    ''' The helpers and gateways here are created with the form, while myProgress stays Nothing
    ''' until assigned elsewhere.
    ''' </summary>
    Private fintechUILogic As New ZaiFwFintechUILogic
    Private myProgress As JalnorexProgressDialog
    Private dateUtil As New DateUtil

    ''' <summary>請求書詳細画面のフォーカス判断0:請求書一覧 1:明細</summary>
    Private isMainInput As Boolean
    Private seikyuLogicGW As New Fw.UI.ServiceGateway.ZaiFwSeikyuKbnLogicGW
    Private shohizeiKbnLogicGW As New Fw2.UI.ServiceGateway.ZaiFw2ShohizeiKbnLogicGW

    Private shohizeiDefaultData As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData

    ''' <summary>
    ''' Holds a separate voucher-image form and starts as Nothing.
    ''' </summary>
    Private frmVoucherImage As Zai.Fw.UI.frmZaiFwVoucherImage

    ''' <summary>画像を取り込むか</summary>
    Private isImageImplant As Boolean = True

    ''' <summary>作業用Path</summary>
    Private workPath As String
    ''' <summary>取り込んだデータを新しい行の位置に追加するフラグ</summary>
    Private isDataListNewMRowPotision As Boolean = False

    Private dateWidthWareki As Integer = -1
    Private dateWidthSeireki As Integer = -1

    ''' <summary>
    ''' Both account rows start as Nothing, so code that reads them must allow for the unloaded
    ''' case.
    ''' </summary>
    Private shokuchiKanjoRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing
    Private fukugoKanjoRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing

    ''' <summary>
    ''' Shift_JIS encoding obtained once for the form's lifetime and reused.
    ''' </summary>
    Private sJIS As Text.Encoding = System.Text.Encoding.GetEncoding("Shift_Jis")


    ''' <summary>
    ''' The background image thread and its IAsyncResult are both Nothing until image loading
    ''' starts.
    ''' </summary>
    Private storageImageThread As System.Threading.Thread
    Private storageImageAsyncResult As IAsyncResult

    ''' <summary>
    ''' The button sits far off-screen with TabStop False, so the user never sees or tabs to it, but
    ''' the &amp;Z mnemonic still lets Alt+Z reach it; WithEvents lets handlers bind to its events.
    ''' </summary>
    Private WithEvents btnALT_Z As New JalnorexButton() With {.Text = "Button(&Z)", .Location = New Point(-100, -1000), .TabStop = False}

    ''' <summary>
    ''' Protected, so derived forms can read or change these three codes.
    ''' </summary>
    Protected KazeiKbnKamotsuList As New List(Of Integer) From {45, 55, 65}

    ''' <summary>
    ''' 画像取得のリトライ回数
    ''' </summary>
    Private reTryGetImageCount As New Dictionary(Of String, Integer)


#End Region

End Class
