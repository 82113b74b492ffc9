' Lays out an import screen whose upper area shows a zoomable image pane on the left and a
' read-only list grid on the right, divided by a draggable vertical splitter, with a journal input
' control filling the lower area below a horizontal splitter. The F5, F8, F9 and F10 keys and the
' confirm button get their captions here, and a red label, hidden at start, tells the user that
' images are being fetched from the server. Setting ServiceType updates the window title. Most
' other properties read straight through to the input control, so each access reflects whatever
' that control holds at the moment.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

Partial Public Class frmZaiFtSharedImport
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'Windows フォーム デザイナで必要です。

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFtSharedImport))
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlMain = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlUnder = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclShiwakeInput = New Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ShiwakeListInputControl()
        Me.splHorizontal = New Jalnorex.Ixvorio.Framework.UI.JalnorexSplitter()
        Me.pnlUpper = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlUpperRight = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.dgdDataList = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx2()
        Me.splVertical = New Jalnorex.Ixvorio.Framework.UI.JalnorexSplitter()
        Me.pnlZoomImage = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.gboZoom = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.picZoomImage = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZoomPictuerBox()
        Me.lblImageLoad = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlMain.SuspendLayout()
        Me.pnlUnder.SuspendLayout()
        Me.pnlUpper.SuspendLayout()
        Me.pnlUpperRight.SuspendLayout()
        CType(Me.dgdDataList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZoomImage.SuspendLayout()
        CType(Me.gboZoom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboZoom.SuspendLayout()
        CType(Me.picZoomImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "取込"
        Me.uclBaseFunction.F5KeyText = "マッピング登録"
        Me.uclBaseFunction.F8KeyText = "前データ"
        Me.uclBaseFunction.F9KeyText = "次データ"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.TabIndex = 2
        Me.btnBaseAffirmation.Text = "取込"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlMain.Controls.Add(Me.pnlUnder)
        Me.pnlMain.Controls.Add(Me.splHorizontal)
        Me.pnlMain.Controls.Add(Me.pnlUpper)
        Me.pnlMain.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlMain.Location = New System.Drawing.Point(0, 42)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(1016, 513)
        Me.pnlMain.TabIndex = 1
        Me.pnlMain.TabStop = True
        '
        'pnlUnder
        '
        Me.pnlUnder.Controls.Add(Me.uclShiwakeInput)
        Me.pnlUnder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlUnder.Location = New System.Drawing.Point(0, 348)
        Me.pnlUnder.MinimumSize = New System.Drawing.Size(866, 102)
        Me.pnlUnder.Name = "pnlUnder"
        Me.pnlUnder.Size = New System.Drawing.Size(1016, 165)
        Me.pnlUnder.TabIndex = 0
        Me.pnlUnder.TabStop = True
        '
        'uclShiwakeInput
        '
        Me.uclShiwakeInput.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uclShiwakeInput.FintechInfoResult = Nothing
        Me.uclShiwakeInput.FintechYosoReverseConvertReceiptData = Nothing
        Me.uclShiwakeInput.FunctionControl = Nothing
        Me.uclShiwakeInput.IndustryType = ""
        Me.uclShiwakeInput.IsVerification = True
        Me.uclShiwakeInput.IZaiFw2ShiwakeListInputControl = Nothing
        Me.uclShiwakeInput.Location = New System.Drawing.Point(2, 0)
        Me.uclShiwakeInput.MinimumSize = New System.Drawing.Size(1006, 0)
        Me.uclShiwakeInput.Mode = Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ShiwakeListInputControl.ModeType.Shiwake
        Me.uclShiwakeInput.Name = "uclShiwakeInput"
        Me.uclShiwakeInput.ShaerdImportData = Nothing
        Me.uclShiwakeInput.SharedImportDataList = Nothing
        Me.uclShiwakeInput.SharedImportGroupModel = Nothing
        Me.uclShiwakeInput.SharedImportImportedShiwakeDenpyo = Nothing
        Me.uclShiwakeInput.SharedImportMapping = Nothing
        Me.uclShiwakeInput.SharedImportServiceType = Nothing
        Me.uclShiwakeInput.ShiwakeExtensionData = Nothing
        Me.uclShiwakeInput.Size = New System.Drawing.Size(1006, 165)
        Me.uclShiwakeInput.TabIndex = 0
        Me.uclShiwakeInput.ViewFilter = ""
        Me.uclShiwakeInput.ViewSort = ""
        '
        'splHorizontal
        '
        Me.splHorizontal.BackColor = System.Drawing.Color.DarkGray
        Me.splHorizontal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.splHorizontal.Dock = System.Windows.Forms.DockStyle.Top
        Me.splHorizontal.Location = New System.Drawing.Point(0, 344)
        Me.splHorizontal.MinExtra = 100
        Me.splHorizontal.MinSize = 174
        Me.splHorizontal.Name = "splHorizontal"
        Me.splHorizontal.Size = New System.Drawing.Size(1016, 4)
        Me.splHorizontal.TabIndex = 0
        Me.splHorizontal.TabStop = False
        '
        'pnlUpper
        '
        Me.pnlUpper.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlUpper.Controls.Add(Me.pnlUpperRight)
        Me.pnlUpper.Controls.Add(Me.splVertical)
        Me.pnlUpper.Controls.Add(Me.pnlZoomImage)
        Me.pnlUpper.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlUpper.Location = New System.Drawing.Point(0, 0)
        Me.pnlUpper.MinimumSize = New System.Drawing.Size(0, 174)
        Me.pnlUpper.Name = "pnlUpper"
        Me.pnlUpper.Padding = New System.Windows.Forms.Padding(0, 2, 0, 1)
        Me.pnlUpper.Size = New System.Drawing.Size(1016, 344)
        Me.pnlUpper.TabIndex = 0
        Me.pnlUpper.TabStop = True
        '
        'pnlUpperRight
        '
        Me.pnlUpperRight.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pnlUpperRight.Controls.Add(Me.dgdDataList)
        Me.pnlUpperRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlUpperRight.Location = New System.Drawing.Point(326, 2)
        Me.pnlUpperRight.MinimumSize = New System.Drawing.Size(132, 167)
        Me.pnlUpperRight.Name = "pnlUpperRight"
        Me.pnlUpperRight.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.pnlUpperRight.Size = New System.Drawing.Size(690, 341)
        Me.pnlUpperRight.TabIndex = 1
        Me.pnlUpperRight.TabStop = True
        '
        'dgdDataList
        '
        Me.dgdDataList.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdDataList.ColumnHeaders.Highlight = False
        Me.dgdDataList.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.dgdDataList.Data = CType(resources.GetObject("dgdDataList.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdDataList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgdDataList.EditType = GrapeCity.Win.ElTabelle.EditType.Protected
        Me.dgdDataList.ExitOnArrows = True
        Me.dgdDataList.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.MultiRowSheetHelper
        Me.dgdDataList.HighlightColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.dgdDataList.Location = New System.Drawing.Point(0, 5)
        Me.dgdDataList.MaxMRows = 15
        Me.dgdDataList.Name = "dgdDataList"
        Me.dgdDataList.RowFooters.MaxMFooters = 15
        Me.dgdDataList.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdDataList.RowHeaders.Highlight = False
        Me.dgdDataList.RowHeaders.MaxMHeaders = 15
        Me.dgdDataList.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.CellRange
        Me.dgdDataList.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.None
        Me.dgdDataList.Size = New System.Drawing.Size(690, 336)
        Me.dgdDataList.TabIndex = 0
        Me.dgdDataList.TabStop = False
        Me.dgdDataList.ToolTipDisplayAdjustYPosition = 0
        Me.dgdDataList.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdDataList.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Row
        '
        'splVertical
        '
        Me.splVertical.BackColor = System.Drawing.Color.DarkGray
        Me.splVertical.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.splVertical.Location = New System.Drawing.Point(322, 2)
        Me.splVertical.MinExtra = 165
        Me.splVertical.MinSize = 152
        Me.splVertical.Name = "splVertical"
        Me.splVertical.Size = New System.Drawing.Size(4, 341)
        Me.splVertical.TabIndex = 165
        Me.splVertical.TabStop = False
        '
        'pnlZoomImage
        '
        Me.pnlZoomImage.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlZoomImage.Controls.Add(Me.gboZoom)
        Me.pnlZoomImage.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlZoomImage.Location = New System.Drawing.Point(0, 2)
        Me.pnlZoomImage.Name = "pnlZoomImage"
        Me.pnlZoomImage.Padding = New System.Windows.Forms.Padding(0, 2, 0, 1)
        Me.pnlZoomImage.Size = New System.Drawing.Size(322, 341)
        Me.pnlZoomImage.TabIndex = 2
        '
        'gboZoom
        '
        Me.gboZoom.Controls.Add(Me.picZoomImage)
        Me.gboZoom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gboZoom.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gboZoom.HeaderAppearance = Appearance1
        Me.gboZoom.Location = New System.Drawing.Point(0, 2)
        Me.gboZoom.Margin = New System.Windows.Forms.Padding(0)
        Me.gboZoom.Name = "gboZoom"
        Me.gboZoom.Size = New System.Drawing.Size(322, 338)
        Me.gboZoom.TabIndex = 0
        Me.gboZoom.Text = "拡大"
        '
        'picZoomImage
        '
        Me.picZoomImage.AmountAnalysisPenColor = System.Drawing.Color.Red
        Me.picZoomImage.AnalysisPosition = CType(resources.GetObject("picZoomImage.AnalysisPosition"), System.Collections.Generic.List(Of String))
        Me.picZoomImage.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.picZoomImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picZoomImage.ImageFiles = CType(resources.GetObject("picZoomImage.ImageFiles"), System.Collections.Generic.List(Of String))
        Me.picZoomImage.InvoiceNumberAnalysisPenColor = System.Drawing.Color.Magenta
        Me.picZoomImage.Location = New System.Drawing.Point(3, 19)
        Me.picZoomImage.MaxZoom = 10.0!
        Me.picZoomImage.Name = "picZoomImage"
        Me.picZoomImage.PenWidth = 2
        Me.picZoomImage.Size = New System.Drawing.Size(316, 316)
        Me.picZoomImage.TabIndex = 0
        Me.picZoomImage.TabStop = False
        '
        'lblImageLoad
        '
        Me.lblImageLoad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance3.ForeColor = System.Drawing.Color.Red
        Me.lblImageLoad.Appearance = Appearance3
        Me.lblImageLoad.Location = New System.Drawing.Point(835, 36)
        Me.lblImageLoad.Name = "lblImageLoad"
        Me.lblImageLoad.Size = New System.Drawing.Size(179, 12)
        Me.lblImageLoad.TabIndex = 4
        Me.lblImageLoad.Text = "[画像イメージをサーバから取得中...]"
        Me.lblImageLoad.Visible = False
        '
        'frmZaiFtSharedImport
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblImageLoad)
        Me.Controls.Add(Me.pnlMain)
        Me.Name = "frmZaiFtSharedImport"
        Me.SubModeUseExclusionUserID = True
        Me.Text = "スマート・ストレージ取込"
        Me.UseProgress = True
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.lblImageLoad, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlUnder.ResumeLayout(False)
        Me.pnlUpper.ResumeLayout(False)
        Me.pnlUpperRight.ResumeLayout(False)
        CType(Me.dgdDataList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZoomImage.ResumeLayout(False)
        CType(Me.gboZoom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboZoom.ResumeLayout(False)
        CType(Me.picZoomImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#Region "定数"
#End Region

#Region "変数"
    ''' <summary>
    ''' Set through ServiceType so that the window title follows the service type.
    ''' </summary>
    Private _serviceType As ZaiFwConst.SharedImport.ServiceType = ZaiFwConst.SharedImport.ServiceType.SmartStorage

#End Region

#Region "内部プロパティ"
    ''' <summary>
    ''' サービス種別
    ''' </summary>
    Public Property ServiceType As ZaiFwConst.SharedImport.ServiceType
        Get
            ' Returns the stored value, which stays SmartStorage until the setter runs; reading it
            ' never touches the window title.
            Return _serviceType
        End Get
        Set(ByVal value As ZaiFwConst.SharedImport.ServiceType)
            _serviceType = value
            ' Dictionary lookup throws KeyNotFoundException for a service type with no entry. The
            ' field above is already updated by then, so the title and ServiceType can disagree
            ' after a failed set.
            Me.Text = DataTypeTitle(value)
        End Set
    End Property

    ''' <summary>
    ''' 顧問先情報
    ''' </summary>
    Private ReadOnly Property CmmKomonsakiInfo As CmmKomonsakiInfoData
        Get
            ' Read from uclShiwakeInput on every access. This form keeps no field of its own for
            ' this value, and the same holds for the properties below.
            Return uclShiwakeInput.KomonsakiData
        End Get
    End Property

    Private ReadOnly Property CmmKomonsakiEarlyShohizeiInfo As CmmKomonsakiEarlyShohizeiInfoData
        Get
            Return uclShiwakeInput.KomonsakiEarlyShohizeiData
        End Get
    End Property

    ''' <summary>
    ''' 基本情報
    ''' </summary>
    Private ReadOnly Property BasicInfoData() As ZaiBasicInfoData
        Get
            Return uclShiwakeInput.BasicInfoData
        End Get
    End Property


    ''' <summary>
    ''' 勘定科目
    ''' </summary>
    Private ReadOnly Property KanjoKamokuData() As ZaiKanjoKamokuData
        Get
            Return uclShiwakeInput.KamokuData
        End Get
    End Property

    ''' <summary>
    ''' 補助科目
    ''' </summary>
    Private ReadOnly Property HojoKamoku() As ZaiHojoKamokuData
        Get
            Return uclShiwakeInput.HojoData
        End Get
    End Property

    ''' <summary>
    ''' 部門情報
    ''' </summary>
    Private ReadOnly Property KomonsakiBumonInfo() As CmmZaiKomonsakiBumonInfoData
        Get
            Return uclShiwakeInput.BumonData
        End Get
    End Property

    Private ReadOnly Property KazeiKbn() As ZaiKazeiKbnData
        Get
            Return uclShiwakeInput.KazeiKbnData
        End Get
    End Property

    Private ReadOnly Property KazeiKbnSetteiData() As ZaiKazeiKbnSetteiData
        Get
            Return uclShiwakeInput.KazeiKbnSetteiData
        End Get
    End Property

    Private ReadOnly Property YosoShikibetsuData() As ZaiYosoShikibetsuData
        Get
            Return uclShiwakeInput.YosoShikibetsuData
        End Get
    End Property

    ''' <summary>
    ''' This has the same type as YosoShikibetsuData but reads a different member of the control, so
    ''' the two properties are not interchangeable.
    ''' </summary>
    Private ReadOnly Property YosoShikibetsuShohizeiKbn() As ZaiYosoShikibetsuData
        Get
            Return uclShiwakeInput.YosoShikibetsuShohizeiKbn
        End Get
    End Property

    Private ReadOnly Property Zeiritsu() As ZaiZeiritsuData
        Get
            Return uclShiwakeInput.ZeiritsuData
        End Get
    End Property

    ''' <summary>
    ''' The ID comes straight from the control with no default or check here, so whatever value the
    ''' control holds, zero included, passes through unchanged.
    ''' </summary>
    Private ReadOnly Property KariukeShohizeiNaibuID() As Integer
        Get
            Return uclShiwakeInput.KariukeShohizeiNaibuID
        End Get
    End Property

    ''' <summary>
    ''' Same pass-through as KariukeShohizeiNaibuID, read from a separate member of the control.
    ''' </summary>
    Private ReadOnly Property KaribaraiShohizeiNaibuID() As Integer
        Get
            Return uclShiwakeInput.KaribaraiShohizeiNaibuID
        End Get
    End Property

    ''' <summary>
    ''' Uses the working area of the monitor holding most of the form, so the taskbar is excluded.
    ''' The test is strict: a 1124-pixel area is not wide. For example, a 1280 screen with a
    ''' 60-pixel side taskbar gives 1220, which counts as wide.
    ''' </summary>
    Private ReadOnly Property IsScreenWide() As Boolean
        Get
            Return Windows.Forms.Screen.FromControl(Me).WorkingArea.Width > 1124
        End Get
    End Property

    ''' <summary>
    ''' Plain wrapper over _IsKamokuCandidates with no side effects; it reads False until something
    ''' sets it.
    ''' </summary>
    Private Property IsKamokuCandidates As Boolean
        Get
            Return _IsKamokuCandidates
        End Get
        Set(value As Boolean)
            _IsKamokuCandidates = value
        End Set
    End Property
    Private _IsKamokuCandidates As Boolean
#End Region

End Class
