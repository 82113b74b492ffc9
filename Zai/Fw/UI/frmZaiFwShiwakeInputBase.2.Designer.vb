Partial Class frmZaiFwShiwakeInputBase
    Inherits Framework.UI.FormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFwShiwakeInputBase))
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.staBaseStatusBar = New Framework.UI.JalnorexStatusBar()
        Me.uclBaseHeader = New Framework.UI.JalnorexHeaderControl()
        Me.pnlDummy = New Framework.UI.JalnorexPanel()
        Me.lblDummyMenu = New Framework.UI.JalnorexLabel()
        Me.ClipNoteImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.uclBaseFunction = New Framework.UI.JalnorexFunctionControl()
        Me.pnlZandakaDockingLeft = New System.Windows.Forms.FlowLayoutPanel()
        Me.JalnorexPanel1 = New Framework.UI.JalnorexPanel()
        Me.pnlImage = New Framework.UI.JalnorexPanel()
        Me.picImage = New ZaiFwZoomPictuerBox()
        Me.pnlBaseArea = New Framework.UI.JalnorexPanel()
        Me.pnlBaseList = New Framework.UI.JalnorexPanel()
        Me.splBaseImplantGuide = New Framework.UI.JalnorexSplitter()
        Me.pnlBaseImplantGuide = New Framework.UI.JalnorexPanel()
        Me.pnlBaseUserArea = New Framework.UI.JalnorexPanel()
        Me.pnlBaseGetsuji = New Framework.UI.JalnorexPanel()
        Me.GetsujiSelector1 = New ZaiFwGetsujiSelector()
        Me.pnlBaseInput = New Framework.UI.JalnorexPanel()
        Me.btnBaseAffirmation = New Framework.UI.JalnorexButton()
        Me.pnlZandakaDockingRight = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnAlt_Z = New Framework.UI.JalnorexButton()
        Me.btnAlt_S = New Framework.UI.JalnorexButton()
        Me.LockImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.epdShohizeigaku = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.epdKariSeikyuKbn = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.epdKashiSeikyuKbn = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.FintechImageList = New ZaiFwFintechImageList(Me.components)
        Me.epdImage = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Calculator1 = New GrapeCity.Win.Input.Calculator()
        Me.pnlDummy.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlImage.SuspendLayout()
        CType(Me.picImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBaseArea.SuspendLayout()
        Me.pnlBaseGetsuji.SuspendLayout()
        Me.pnlBaseInput.SuspendLayout()
        CType(Me.epdShohizeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.epdKariSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.epdKashiSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.epdImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Location = New System.Drawing.Point(0, 689)
        Me.staBaseStatusBar.Name = "staBaseStatusBar"
        Me.staBaseStatusBar.Size = New System.Drawing.Size(1019, 24)
        Me.staBaseStatusBar.StatusPanelLoad = ""
        Me.staBaseStatusBar.TabIndex = 157
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.ActiveSubSystem = ""
        Me.uclBaseHeader.BackColor = System.Drawing.Color.White
        Me.uclBaseHeader.ColumnColor = System.Drawing.Color.White
        Me.uclBaseHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.uclBaseHeader.IsKanendo = False
        Me.uclBaseHeader.KanendoImage = Nothing
        Me.uclBaseHeader.KomonKubun = 1
        Me.uclBaseHeader.KomonName = ""
        Me.uclBaseHeader.KomonNumber = ""
        Me.uclBaseHeader.KubunColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.uclBaseHeader.Location = New System.Drawing.Point(0, 21)
        Me.uclBaseHeader.Name = "uclBaseHeader"
        Me.uclBaseHeader.NendoFrom = ""
        Me.uclBaseHeader.NendoTo = ""
        Me.uclBaseHeader.Size = New System.Drawing.Size(1019, 36)
        Me.uclBaseHeader.SubSystemColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.uclBaseHeader.TabIndex = 4
        Me.uclBaseHeader.TabStop = False
        '
        'pnlDummy
        '
        Me.pnlDummy.Controls.Add(Me.lblDummyMenu)
        Me.pnlDummy.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlDummy.Location = New System.Drawing.Point(0, 0)
        Me.pnlDummy.Name = "pnlDummy"
        Me.pnlDummy.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlDummy.Size = New System.Drawing.Size(1019, 21)
        Me.pnlDummy.TabIndex = 0
        Me.pnlDummy.Tag = "メニューバーのダミーです。"
        Me.pnlDummy.Visible = False
        '
        'lblDummyMenu
        '
        Appearance15.ForeColor = System.Drawing.Color.White
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblDummyMenu.Appearance = Appearance15
        Me.lblDummyMenu.BackColorInternal = System.Drawing.Color.DarkGray
        Me.lblDummyMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDummyMenu.Location = New System.Drawing.Point(3, 3)
        Me.lblDummyMenu.Name = "lblDummyMenu"
        Me.lblDummyMenu.Size = New System.Drawing.Size(1013, 15)
        Me.lblDummyMenu.TabIndex = 0
        Me.lblDummyMenu.Text = "メニューバー領域"
        '
        'ClipNoteImageList
        '
        Me.ClipNoteImageList.ImageStream = CType(resources.GetObject("ClipNoteImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ClipNoteImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ClipNoteImageList.Images.SetKeyName(0, "")
        Me.ClipNoteImageList.Images.SetKeyName(1, "")
        Me.ClipNoteImageList.Images.SetKeyName(2, "")
        Me.ClipNoteImageList.Images.SetKeyName(3, "")
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.uclBaseFunction.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F11KeyText = "伝票番号検　　索"
        Me.uclBaseFunction.F12KeyText = "終了"
        Me.uclBaseFunction.F2KeyText = "案内前進"
        Me.uclBaseFunction.F3KeyText = "案内後退"
        Me.uclBaseFunction.F4KeyText = Nothing
        Me.uclBaseFunction.F5KeyText = "削除"
        Me.uclBaseFunction.F6KeyText = "追加"
        Me.uclBaseFunction.F7KeyText = "摘要登録"
        Me.uclBaseFunction.F8KeyText = "次の伝票"
        Me.uclBaseFunction.F9KeyText = "前の伝票"
        Me.uclBaseFunction.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBaseFunction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclBaseFunction.Location = New System.Drawing.Point(0, 651)
        Me.uclBaseFunction.Name = "uclBaseFunction"
        Me.uclBaseFunction.SF10KeyText = "税額仕訳自動発生"
        Me.uclBaseFunction.SF12KeyText = "全終了"
        Me.uclBaseFunction.SF2KeyText = "辞書呼出"
        Me.uclBaseFunction.SF3KeyText = "辞書登録"
        Me.uclBaseFunction.SF5KeyText = "固定ｺﾋﾟｰ"
        Me.uclBaseFunction.SF6KeyText = "項目固定"
        Me.uclBaseFunction.SF7KeyText = "案内表示"
        Me.uclBaseFunction.SF8KeyText = "挿入"
        Me.uclBaseFunction.SF9KeyText = "摘要切替"
        Me.uclBaseFunction.Size = New System.Drawing.Size(1019, 38)
        Me.uclBaseFunction.TabIndex = 171
        Me.uclBaseFunction.TabStop = False
        '
        'pnlZandakaDockingLeft
        '
        Me.pnlZandakaDockingLeft.AutoSize = True
        Me.pnlZandakaDockingLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlZandakaDockingLeft.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.pnlZandakaDockingLeft.Location = New System.Drawing.Point(0, 57)
        Me.pnlZandakaDockingLeft.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlZandakaDockingLeft.MinimumSize = New System.Drawing.Size(1, 0)
        Me.pnlZandakaDockingLeft.Name = "pnlZandakaDockingLeft"
        Me.pnlZandakaDockingLeft.Size = New System.Drawing.Size(1, 594)
        Me.pnlZandakaDockingLeft.TabIndex = 172
        Me.pnlZandakaDockingLeft.Tag = ""
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Controls.Add(Me.pnlImage)
        Me.JalnorexPanel1.Controls.Add(Me.pnlBaseArea)
        Me.JalnorexPanel1.Controls.Add(Me.pnlBaseUserArea)
        Me.JalnorexPanel1.Controls.Add(Me.pnlBaseGetsuji)
        Me.JalnorexPanel1.Controls.Add(Me.pnlBaseInput)
        Me.JalnorexPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexPanel1.Location = New System.Drawing.Point(1, 57)
        Me.JalnorexPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.Size = New System.Drawing.Size(1014, 594)
        Me.JalnorexPanel1.TabIndex = 173
        '
        'pnlImage
        '
        Me.pnlImage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlImage.Controls.Add(Me.picImage)
        Me.pnlImage.Location = New System.Drawing.Point(995, 55)
        Me.pnlImage.MaximumSize = New System.Drawing.Size(752, 752)
        Me.pnlImage.Name = "pnlImage"
        Me.pnlImage.Size = New System.Drawing.Size(15, 15)
        Me.pnlImage.TabIndex = 176
        Me.pnlImage.Visible = False
        '
        'picImage
        '
        Me.picImage.AmountAnalysisPenColor = System.Drawing.Color.Red
        Me.picImage.AnalysisPosition = CType(resources.GetObject("picImage.AnalysisPosition"), System.Collections.Generic.List(Of String))
        Me.picImage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.picImage.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.picImage.ImageFiles = CType(resources.GetObject("picImage.ImageFiles"), System.Collections.Generic.List(Of String))
        Me.picImage.InvoiceNumberAnalysisPenColor = System.Drawing.Color.Magenta
        Me.picImage.Location = New System.Drawing.Point(2, 2)
        Me.picImage.MaxZoom = 10.0!
        Me.picImage.Name = "picImage"
        Me.picImage.PenWidth = 2
        Me.picImage.Size = New System.Drawing.Size(9, 9)
        Me.picImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picImage.TabIndex = 0
        Me.picImage.TabStop = False
        '
        'pnlBaseArea
        '
        Me.pnlBaseArea.Controls.Add(Me.pnlBaseList)
        Me.pnlBaseArea.Controls.Add(Me.splBaseImplantGuide)
        Me.pnlBaseArea.Controls.Add(Me.pnlBaseImplantGuide)
        Me.pnlBaseArea.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBaseArea.Location = New System.Drawing.Point(0, 52)
        Me.pnlBaseArea.Name = "pnlBaseArea"
        Me.pnlBaseArea.Size = New System.Drawing.Size(1014, 385)
        Me.pnlBaseArea.TabIndex = 168
        '
        'pnlBaseList
        '
        Me.pnlBaseList.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlBaseList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBaseList.Location = New System.Drawing.Point(0, 274)
        Me.pnlBaseList.Name = "pnlBaseList"
        Me.pnlBaseList.Size = New System.Drawing.Size(1014, 111)
        Me.pnlBaseList.TabIndex = 164
        '
        'splBaseImplantGuide
        '
        Me.splBaseImplantGuide.BackColor = System.Drawing.Color.DarkGray
        Me.splBaseImplantGuide.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.splBaseImplantGuide.Dock = System.Windows.Forms.DockStyle.Top
        Me.splBaseImplantGuide.Location = New System.Drawing.Point(0, 270)
        Me.splBaseImplantGuide.MinExtra = 0
        Me.splBaseImplantGuide.MinSize = 0
        Me.splBaseImplantGuide.Name = "splBaseImplantGuide"
        Me.splBaseImplantGuide.Size = New System.Drawing.Size(1014, 4)
        Me.splBaseImplantGuide.TabIndex = 163
        Me.splBaseImplantGuide.TabStop = False
        '
        'pnlBaseImplantGuide
        '
        Me.pnlBaseImplantGuide.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlBaseImplantGuide.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlBaseImplantGuide.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlBaseImplantGuide.Location = New System.Drawing.Point(0, 0)
        Me.pnlBaseImplantGuide.Name = "pnlBaseImplantGuide"
        Me.pnlBaseImplantGuide.Padding = New System.Windows.Forms.Padding(0, 2, 0, 1)
        Me.pnlBaseImplantGuide.Size = New System.Drawing.Size(1014, 270)
        Me.pnlBaseImplantGuide.TabIndex = 161
        '
        'pnlBaseUserArea
        '
        Me.pnlBaseUserArea.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlBaseUserArea.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlBaseUserArea.Location = New System.Drawing.Point(0, 25)
        Me.pnlBaseUserArea.Name = "pnlBaseUserArea"
        Me.pnlBaseUserArea.Size = New System.Drawing.Size(1014, 27)
        Me.pnlBaseUserArea.TabIndex = 166
        '
        'pnlBaseGetsuji
        '
        Me.pnlBaseGetsuji.Controls.Add(Me.GetsujiSelector1)
        Me.pnlBaseGetsuji.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlBaseGetsuji.Location = New System.Drawing.Point(0, 0)
        Me.pnlBaseGetsuji.Name = "pnlBaseGetsuji"
        Me.pnlBaseGetsuji.Size = New System.Drawing.Size(1014, 25)
        Me.pnlBaseGetsuji.TabIndex = 165
        '
        'GetsujiSelector1
        '
        Me.GetsujiSelector1.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.GetsujiSelector1.Button01ForeColor = System.Drawing.Color.Empty
        Me.GetsujiSelector1.Button02ForeColor = System.Drawing.Color.Empty
        Me.GetsujiSelector1.Button03ForeColor = System.Drawing.Color.Empty
        Me.GetsujiSelector1.Button04ForeColor = System.Drawing.Color.Empty
        Me.GetsujiSelector1.Button05ForeColor = System.Drawing.Color.Empty
        Me.GetsujiSelector1.Button06ForeColor = System.Drawing.Color.Empty
        Me.GetsujiSelector1.Button07ForeColor = System.Drawing.Color.Empty
        Me.GetsujiSelector1.Button08ForeColor = System.Drawing.Color.Empty
        Me.GetsujiSelector1.Button09ForeColor = System.Drawing.Color.Empty
        Me.GetsujiSelector1.Button10ForeColor = System.Drawing.Color.Empty
        Me.GetsujiSelector1.Button11ForeColor = System.Drawing.Color.Empty
        Me.GetsujiSelector1.Button12ForeColor = System.Drawing.Color.Empty
        Me.GetsujiSelector1.Button13ForeColor = System.Drawing.Color.Empty
        Me.GetsujiSelector1.Button14ForeColor = System.Drawing.Color.Empty
        Me.GetsujiSelector1.Button15ForeColor = System.Drawing.Color.Empty
        Me.GetsujiSelector1.Button16ForeColor = System.Drawing.Color.Empty
        Me.GetsujiSelector1.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.GetsujiSelector1.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.GetsujiSelector1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GetsujiSelector1.InputNoSelectedColor = System.Drawing.Color.Gold
        Me.GetsujiSelector1.InputSelectedColor = System.Drawing.Color.Orange
        Me.GetsujiSelector1.InputStartTsukisu = -1
        Me.GetsujiSelector1.InvalidityBlankButtonColor = System.Drawing.Color.LightGray
        Me.GetsujiSelector1.InvalidityNoSelectedColor = System.Drawing.Color.LightGray
        Me.GetsujiSelector1.InvaliditySelectedColor = System.Drawing.Color.Gray
        Me.GetsujiSelector1.KikanButtonColor = System.Drawing.Color.LightGray
        Me.GetsujiSelector1.KikanButtonForeColor = System.Drawing.Color.Empty
        Me.GetsujiSelector1.LastInputTsuki = 15
        Me.GetsujiSelector1.Location = New System.Drawing.Point(3, 0)
        Me.GetsujiSelector1.Name = "GetsujiSelector1"
        Me.GetsujiSelector1.NoInputNoSelectedColor = System.Drawing.Color.LightYellow
        Me.GetsujiSelector1.NoInputSelectedColor = System.Drawing.Color.Orange
        Me.GetsujiSelector1.ShiwakeDecisionNoSelectedColor = System.Drawing.Color.Thistle
        Me.GetsujiSelector1.ShiwakeDecisionSelectedColor = System.Drawing.Color.SlateBlue
        Me.GetsujiSelector1.Size = New System.Drawing.Size(860, 25)
        Me.GetsujiSelector1.TabIndex = 129
        Me.GetsujiSelector1.TabStop = False
        Me.GetsujiSelector1.TsukisuExpansionData = Nothing
        '
        'pnlBaseInput
        '
        Me.pnlBaseInput.Controls.Add(Me.btnBaseAffirmation)
        Me.pnlBaseInput.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBaseInput.Location = New System.Drawing.Point(0, 437)
        Me.pnlBaseInput.Name = "pnlBaseInput"
        Me.pnlBaseInput.Size = New System.Drawing.Size(1014, 157)
        Me.pnlBaseInput.TabIndex = 164
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance16.BackColor = System.Drawing.Color.White
        Appearance16.BackColor2 = System.Drawing.SystemColors.Control
        Me.btnBaseAffirmation.Appearance = Appearance16
        Me.btnBaseAffirmation.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnBaseAffirmation.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.btnBaseAffirmation.ExecuteEnterClick = False
        Me.btnBaseAffirmation.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBaseAffirmation.Location = New System.Drawing.Point(922, 123)
        Me.btnBaseAffirmation.MoveShiftEnter = True
        Me.btnBaseAffirmation.Name = "btnBaseAffirmation"
        Me.btnBaseAffirmation.Size = New System.Drawing.Size(88, 33)
        Me.btnBaseAffirmation.TabIndex = 2
        Me.btnBaseAffirmation.Text = "確認"
        Me.btnBaseAffirmation.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'pnlZandakaDockingRight
        '
        Me.pnlZandakaDockingRight.AutoSize = True
        Me.pnlZandakaDockingRight.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlZandakaDockingRight.Location = New System.Drawing.Point(1015, 57)
        Me.pnlZandakaDockingRight.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlZandakaDockingRight.MinimumSize = New System.Drawing.Size(1, 0)
        Me.pnlZandakaDockingRight.Name = "pnlZandakaDockingRight"
        Me.pnlZandakaDockingRight.Size = New System.Drawing.Size(1, 594)
        Me.pnlZandakaDockingRight.TabIndex = 174
        Me.pnlZandakaDockingRight.Tag = ""
        '
        'btnAlt_Z
        '
        Me.btnAlt_Z.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAlt_Z.Location = New System.Drawing.Point(-100, -1000)
        Me.btnAlt_Z.Name = "btnAlt_Z"
        Me.btnAlt_Z.Size = New System.Drawing.Size(75, 23)
        Me.btnAlt_Z.TabIndex = 0
        Me.btnAlt_Z.TabStop = False
        Me.btnAlt_Z.Text = "Button(&Z)"
        Me.btnAlt_Z.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnAlt_S
        '
        Me.btnAlt_S.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAlt_S.Location = New System.Drawing.Point(-100, -1000)
        Me.btnAlt_S.Name = "btnAlt_S"
        Me.btnAlt_S.Size = New System.Drawing.Size(75, 23)
        Me.btnAlt_S.TabIndex = 176
        Me.btnAlt_S.TabStop = False
        Me.btnAlt_S.Text = "Button(&S)"
        Me.btnAlt_S.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'LockImageList
        '
        Me.LockImageList.ImageStream = CType(resources.GetObject("LockImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LockImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.LockImageList.Images.SetKeyName(0, "LockIconBig2.png")
        '
        'epdShohizeigaku
        '
        Me.epdShohizeigaku.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.epdShohizeigaku.ContainerControl = Me
        Me.epdShohizeigaku.Icon = CType(resources.GetObject("epdShohizeigaku.Icon"), System.Drawing.Icon)
        '
        'epdKariSeikyuKbn
        '
        Me.epdKariSeikyuKbn.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.epdKariSeikyuKbn.ContainerControl = Me
        '
        'epdKashiSeikyuKbn
        '
        Me.epdKashiSeikyuKbn.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.epdKashiSeikyuKbn.ContainerControl = Me
        '
        'epdImage
        '
        Me.epdImage.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.epdImage.ContainerControl = Me
        '
        'Calculator1
        '
        Me.Calculator1.Name = "Calculator1"
        Me.Calculator1.Visible = False
        '
        'frmZaiFwShiwakeInputBase
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1019, 713)
        Me.Controls.Add(Me.pnlZandakaDockingRight)
        Me.Controls.Add(Me.JalnorexPanel1)
        Me.Controls.Add(Me.pnlZandakaDockingLeft)
        Me.Controls.Add(Me.uclBaseFunction)
        Me.Controls.Add(Me.staBaseStatusBar)
        Me.Controls.Add(Me.uclBaseHeader)
        Me.Controls.Add(Me.pnlDummy)
        Me.Controls.Add(Me.btnAlt_Z)
        Me.Controls.Add(Me.btnAlt_S)
        Me.Controls.Add(Me.Calculator1)
        Me.Name = "frmZaiFwShiwakeInputBase"
        Me.Text = "frmZaiShiwakeInputBase"
        Me.pnlDummy.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlImage.ResumeLayout(False)
        CType(Me.picImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBaseArea.ResumeLayout(False)
        Me.pnlBaseGetsuji.ResumeLayout(False)
        Me.pnlBaseInput.ResumeLayout(False)
        CType(Me.epdShohizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.epdKariSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.epdKashiSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.epdImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
