' Builds the receipt and statement import screen and exposes the data it works on.
' InitializeComponent places an upper band above the journal input control, with a horizontal
' splitter between them. The upper band holds a zoomable image preview and the data list, divided
' by a vertical splitter, and MinSize and MinExtra on each splitter keep either side from
' collapsing. It relabels F8, F9 and F10 and the confirm button for moving between records and
' importing. Most properties keep no state and read or replace what uclShiwakeInput has loaded, so
' the form and the control share one set of master data and analysis results.
Partial Public Class frmZaiFtReceiptDataImport
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase
    Implements System.Windows.Forms.IMessageFilter

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    '<summary>
    '以下のメソッドを削除しないでください。フォーム デザイナーで変更できます。
    '</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CustomToolTipInfo1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFtReceiptDataImport))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Me.uclBaseHeader.TabIndex = 2
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "取込"
        Me.uclBaseFunction.F8KeyText = "前データ"
        Me.uclBaseFunction.F9KeyText = "次データ"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.TabIndex = 10
        Me.btnBaseAffirmation.Text = "取込"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 563)
        Me.uclBaseFixGuide.Size = New System.Drawing.Size(1016, 73)
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.Controls.Add(Me.pnlUnder)
        Me.pnlMain.Controls.Add(Me.splHorizontal)
        Me.pnlMain.Controls.Add(Me.pnlUpper)
        Me.pnlMain.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlMain.Location = New System.Drawing.Point(0, 34)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(1016, 528)
        Me.pnlMain.TabIndex = 3
        Me.pnlMain.TabStop = True
        '
        'pnlUnder
        '
        Me.pnlUnder.Controls.Add(Me.uclShiwakeInput)
        Me.pnlUnder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlUnder.Location = New System.Drawing.Point(0, 248)
        Me.pnlUnder.MinimumSize = New System.Drawing.Size(866, 100)
        Me.pnlUnder.Name = "pnlUnder"
        Me.pnlUnder.Size = New System.Drawing.Size(1016, 280)
        Me.pnlUnder.TabIndex = 8
        Me.pnlUnder.TabStop = True
        '
        'uclShiwakeInput
        '
        Me.uclShiwakeInput.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uclShiwakeInput.columnIndex_Verification = 29
        Me.uclShiwakeInput.columnWidth_Verification = 100
        Me.uclShiwakeInput.FintechInfoResult = Nothing
        Me.uclShiwakeInput.FintechYosoReverseConvertReceiptData = Nothing
        Me.uclShiwakeInput.FunctionControl = Nothing
        Me.uclShiwakeInput.IndustryType = ""
        Me.uclShiwakeInput.IsImportCheckError = False
        Me.uclShiwakeInput.IsVerification = True
        Me.uclShiwakeInput.IZaiFw2ShiwakeListInputControl = Nothing
        Me.uclShiwakeInput.Location = New System.Drawing.Point(3, 0)
        Me.uclShiwakeInput.MinimumSize = New System.Drawing.Size(1006, 0)
        Me.uclShiwakeInput.Mode = Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ShiwakeListInputControl.ModeType.PapaDetail
        Me.uclShiwakeInput.Name = "uclShiwakeInput"
        Me.uclShiwakeInput.ShaerdImportData = Nothing
        Me.uclShiwakeInput.SharedImportDataList = Nothing
        Me.uclShiwakeInput.SharedImportGroupModel = Nothing
        Me.uclShiwakeInput.SharedImportImportedShiwakeDenpyo = Nothing
        Me.uclShiwakeInput.SharedImportMapping = Nothing
        Me.uclShiwakeInput.SharedImportServiceType = Nothing
        Me.uclShiwakeInput.ShiwakeData = Nothing
        Me.uclShiwakeInput.ShiwakeExtensionData = Nothing
        Me.uclShiwakeInput.Size = New System.Drawing.Size(1006, 280)
        Me.uclShiwakeInput.TabIndex = 9
        Me.uclShiwakeInput.ViewFilter = ""
        Me.uclShiwakeInput.ViewSort = ""
        '
        'splHorizontal
        '
        Me.splHorizontal.BackColor = System.Drawing.Color.DarkGray
        Me.splHorizontal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.splHorizontal.Dock = System.Windows.Forms.DockStyle.Top
        Me.splHorizontal.Location = New System.Drawing.Point(0, 244)
        Me.splHorizontal.MinExtra = 100
        Me.splHorizontal.MinSize = 174
        Me.splHorizontal.Name = "splHorizontal"
        Me.splHorizontal.Size = New System.Drawing.Size(1016, 4)
        Me.splHorizontal.TabIndex = 164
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
        Me.pnlUpper.Size = New System.Drawing.Size(1016, 244)
        Me.pnlUpper.TabIndex = 4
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
        Me.pnlUpperRight.Size = New System.Drawing.Size(690, 241)
        Me.pnlUpperRight.TabIndex = 0
        Me.pnlUpperRight.TabStop = True
        '
        'dgdDataList
        '
        Me.dgdDataList.ColumnHeaders.Highlight = False
        Me.dgdDataList.CustomToolTipInfo = CustomToolTipInfo1
        Me.dgdDataList.Data = CType(resources.GetObject("dgdDataList.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdDataList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgdDataList.EditType = CType(2, GrapeCity.Win.ElTabelle.EditType)
        Me.dgdDataList.ExitOnArrows = True
        Me.dgdDataList.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.NoHelp
        Me.dgdDataList.HighlightColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.dgdDataList.Location = New System.Drawing.Point(0, 5)
        Me.dgdDataList.MaxMRows = 15
        Me.dgdDataList.Name = "dgdDataList"
        Me.dgdDataList.RowFooters.MaxMFooters = 15
        Me.dgdDataList.RowHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdDataList.RowHeaders.Highlight = False
        Me.dgdDataList.RowHeaders.MaxMHeaders = 15
        Me.dgdDataList.SelectableArea = CType(2, GrapeCity.Win.ElTabelle.SelectableArea)
        Me.dgdDataList.ShowResizeTip = CType(1, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdDataList.Size = New System.Drawing.Size(690, 236)
        Me.dgdDataList.TabIndex = 0
        Me.dgdDataList.TabStop = False
        Me.dgdDataList.ToolTipDisplayAdjustYPosition = 0
        Me.dgdDataList.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdDataList.ViewMode = CType(3, GrapeCity.Win.ElTabelle.MViewMode)
        '
        'splVertical
        '
        Me.splVertical.BackColor = System.Drawing.Color.DarkGray
        Me.splVertical.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.splVertical.Location = New System.Drawing.Point(322, 2)
        Me.splVertical.MinExtra = 165
        Me.splVertical.MinSize = 152
        Me.splVertical.Name = "splVertical"
        Me.splVertical.Size = New System.Drawing.Size(4, 241)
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
        Me.pnlZoomImage.Size = New System.Drawing.Size(322, 241)
        Me.pnlZoomImage.TabIndex = 5
        '
        'gboZoom
        '
        Me.gboZoom.Controls.Add(Me.picZoomImage)
        Me.gboZoom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gboZoom.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gboZoom.HeaderAppearance = Appearance1
        Me.gboZoom.Location = New System.Drawing.Point(0, 2)
        Me.gboZoom.Margin = New System.Windows.Forms.Padding(0)
        Me.gboZoom.Name = "gboZoom"
        Me.gboZoom.Size = New System.Drawing.Size(322, 238)
        Me.gboZoom.TabIndex = 95
        Me.gboZoom.Text = "ダブルクリックで別画面"
        '
        'picZoomImage
        '
        Me.picZoomImage.AmountAnalysisPenColor = System.Drawing.Color.Red
        Me.picZoomImage.AnalysisPosition = CType(resources.GetObject("picZoomImage.AnalysisPosition"), System.Collections.Generic.List(Of String))
        Me.picZoomImage.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.picZoomImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picZoomImage.ImageFiles = CType(resources.GetObject("picZoomImage.ImageFiles"), System.Collections.Generic.List(Of String))
        Me.picZoomImage.InvoiceNumberAnalysisPenColor = System.Drawing.Color.Magenta
        Me.picZoomImage.Location = New System.Drawing.Point(3, 17)
        Me.picZoomImage.MaxZoom = 10.0!
        Me.picZoomImage.Name = "picZoomImage"
        Me.picZoomImage.PenWidth = 2
        Me.picZoomImage.Size = New System.Drawing.Size(316, 218)
        Me.picZoomImage.TabIndex = 0
        Me.picZoomImage.TabStop = False
        '
        'frmZaiFtReceiptDataImport
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlMain)
        Me.DoubleBuffered = True
        Me.Name = "frmZaiFtReceiptDataImport"
        Me.SubModeUseExclusionUserID = True
        Me.Text = "通帳・レシート読取処理"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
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

#Region "Declaration"

#End Region

#Region "プロパティ"

#Region "コンテキストメニュー"


#End Region


    ''' <summary>サムネイル登録完了チェック用</summary>
    Private _IsThumbnailSettingWrite As Boolean

    ''' <summary>サムネイル登録完了チェック用プロパティ</summary>
    Public Property IsThumbnailSettingWrite As Boolean
        Get
            ' The backing field has no initializer, so this reads False until a caller sets it to
            ' True.
            Return _IsThumbnailSettingWrite
        End Get
        Set(value As Boolean)
            ' Stores the value as given; setting it runs no check and triggers nothing else.
            _IsThumbnailSettingWrite = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the thumbnail flag, this starts as True, so it reports True until a caller sets it to
    ''' False.
    ''' </summary>
    Private _IsImageImplant As Boolean = True
    Public Property IsImageImplant As Boolean
        Get
            Return _IsImageImplant
        End Get
        Set(value As Boolean)
            _IsImageImplant = value
        End Set
    End Property

    ''' <summary>顧問先情報</summary>
    Private ReadOnly Property CmmKomonsakiInfo As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData
        Get
            ' This and the master-data properties below only pass through uclShiwakeInput. They
            ' return whatever the control has loaded, which may be Nothing before it loads.
            Return uclShiwakeInput.KomonsakiData
        End Get
    End Property

    ''' <summary>顧問先消費税情報</summary>
    Private ReadOnly Property CmmKomonsakiEarlyShohizeiInfo As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiEarlyShohizeiInfoData
        Get
            ' The form does not cache this value, so each read goes back to the control.
            Return uclShiwakeInput.KomonsakiEarlyShohizeiData
        End Get
    End Property

    ''' <summary>基本情報</summary>
    Private ReadOnly Property BasicInfoData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBasicInfoData
        Get
            ' Returned exactly as the control holds it, so a Nothing on the control passes through
            ' unchanged.
            Return uclShiwakeInput.BasicInfoData
        End Get
    End Property

    ''' <summary>フィンテック情報データ</summary>
    Public ReadOnly Property FintechInfoData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFintechInfoData
        Get
            ' Throws NullReferenceException while receiptImportData is still unassigned, because
            ' the field has no initial value.
            Return receiptImportData.FintechInfoData
        End Get
    End Property

    ''' <summary>勘定科目</summary>
    Public ReadOnly Property KanjoKamokuData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuData
        Get
            ' Public, unlike the master-data properties around it, so code outside the form can
            ' read the control's account data through here.
            Return uclShiwakeInput.KamokuData
        End Get
    End Property

    ''' <summary>補助科目</summary>
    Private ReadOnly Property HojoKamoku As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiHojoKamokuData
        Get
            Return uclShiwakeInput.HojoData
        End Get
    End Property

    ''' <summary>顧問先部門情報</summary>
    Private ReadOnly Property KomonsakiBumonInfo As Jalnorex.Ixvorio.Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData
        Get
            ' Department data is read from the control like the others, and no check on whether
            ' departments are in use happens here.
            Return uclShiwakeInput.BumonData
        End Get
    End Property

    ''' <summary>課税区分データ</summary>
    Private ReadOnly Property KazeiKbn As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKazeiKbnData
        Get
            ' KazeiKbn and KazeiKbnSetteiData below come from two separate members of the control,
            ' the tax category list and its settings.
            Return uclShiwakeInput.KazeiKbnData
        End Get
    End Property

    ''' <summary>課税区分設定データ</summary>
    Private ReadOnly Property KazeiKbnSetteiData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKazeiKbnSetteiData
        Get
            Return uclShiwakeInput.KazeiKbnSetteiData
        End Get
    End Property

    ''' <summary>予想識別</summary>
    Private ReadOnly Property YosoShikibetsuData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiYosoShikibetsuData
        Get
            Return uclShiwakeInput.YosoShikibetsuData
        End Get
    End Property

    ''' <summary>予想識別消費税区分</summary>
    Private ReadOnly Property YosoShikibetsuShohizeiKbn As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiYosoShikibetsuData
        Get
            ' Has the same type as YosoShikibetsuData but reads a separate member of the control.
            Return uclShiwakeInput.YosoShikibetsuShohizeiKbn
        End Get
    End Property

    ''' <summary>税率</summary>
    Private ReadOnly Property Zeiritsu As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiZeiritsuData
        Get
            ' Like the other pass-throughs, the tax rate data gets no check or conversion on its
            ' way from the control.
            Return uclShiwakeInput.ZeiritsuData
        End Get
    End Property

    ''' <summary>仮受消費税内部ID</summary>
    Private ReadOnly Property KariukeShohizeiNaibuID As Integer
        Get
            ' Received-side tax ID. KaribaraiShohizeiNaibuID below is the paid-side one, and each
            ' reads its own member of the control.
            Return uclShiwakeInput.KariukeShohizeiNaibuID
        End Get
    End Property

    ''' <summary>仮払消費税内部ID</summary>
    Private ReadOnly Property KaribaraiShohizeiNaibuID As Integer
        Get
            ' Paid-side counterpart of KariukeShohizeiNaibuID. Being an Integer, it cannot be
            ' Nothing, so any default value comes from the control.
            Return uclShiwakeInput.KaribaraiShohizeiNaibuID
        End Get
    End Property

    ''' <summary>画像解析されたデータ</summary>
    Private Property analysisListData() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiSharedImportDataListData
        Get
            ' The form keeps no copy of its own. The list lives on uclShiwakeInput, so the form
            ' and the control always see the same instance.
            Return uclShiwakeInput.SharedImportDataList
        End Get
        Set(value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiSharedImportDataListData)
            ' Replaces the list on the control itself, so the input area works from the new value
            ' right away.
            uclShiwakeInput.SharedImportDataList = value
        End Set
    End Property

    ''' <summary>画像解析指示データ</summary> 
    Private Property imageAnalysisInstructData() As Dictionary(Of String, Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2FintechAnalysisInstructData)
        Get
            ' Like analysisListData, this is stored only on uclShiwakeInput and never on the form.
            Return uclShiwakeInput.ImageAnalysisInstructData
        End Get
        Set(value As Dictionary(Of String, Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2FintechAnalysisInstructData))
            ' Like the analysisListData setter, the new dictionary goes straight onto the control,
            ' and the form keeps no reference of its own.
            uclShiwakeInput.ImageAnalysisInstructData = value
        End Set
    End Property

    ''' <summary> ワイド画面か否かを取得します </summary>
    Private ReadOnly Property IsScreenWide As Boolean
        Get
            ' True only when the working area of the screen showing this form is wider than 1124
            ' pixels, so a 1124-pixel area counts as narrow and 1280 as wide. The working area
            ' leaves out the taskbar, so the same monitor can give different results.
            Return (Screen.FromControl(Me).WorkingArea.Width > 1124)
        End Get
    End Property

    ''' <summary>帳票ベクターパス</summary>
    Public ReadOnly Property VectorPath As String
        Get
            ' Read-only from outside, so only this form sets the path.
            Return Me._vectorPath
        End Get
    End Property

#End Region

End Class
