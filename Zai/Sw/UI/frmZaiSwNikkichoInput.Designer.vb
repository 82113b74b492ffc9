Partial Class frmZaiSwNikkichoInput
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwZaimu2InputBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance
        Dim appearance11 As Infragistics.Win.Appearance
        Dim appearance12 As Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance
        Dim appearance15 As Infragistics.Win.Appearance
        Dim appearance16 As Infragistics.Win.Appearance
        Dim appearance17 As Infragistics.Win.Appearance
        Dim appearance18 As Infragistics.Win.Appearance
        Dim toolTipDataCollection2 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSwNikkichoInput))
        appearance1 = New Infragistics.Win.Appearance()
        appearance2 = New Infragistics.Win.Appearance()
        appearance3 = New Infragistics.Win.Appearance()
        appearance4 = New Infragistics.Win.Appearance()
        appearance5 = New Infragistics.Win.Appearance()
        appearance6 = New Infragistics.Win.Appearance()
        appearance7 = New Infragistics.Win.Appearance()
        appearance8 = New Infragistics.Win.Appearance()
        appearance9 = New Infragistics.Win.Appearance()
        appearance10 = New Infragistics.Win.Appearance()
        appearance11 = New Infragistics.Win.Appearance()
        appearance12 = New Infragistics.Win.Appearance()
        appearance13 = New Infragistics.Win.Appearance()
        appearance14 = New Infragistics.Win.Appearance()
        appearance15 = New Infragistics.Win.Appearance()
        appearance16 = New Infragistics.Win.Appearance()
        appearance17 = New Infragistics.Win.Appearance()
        appearance18 = New Infragistics.Win.Appearance()
        Me.btnBack = New Framework.UI.JalnorexButton()
        Me.ZaiFw2ShoriSettei1 = New Zai.Fw2.UI.ZaiFw2ShoriSettei()
        Me.dgdNikkiChoList = New Framework.UI.JalnorexMultiRowSheetEx()
        Me.lblDenpyoGokei = New Framework.UI.JalnorexLabel()
        Me.lblKariKei = New Framework.UI.JalnorexLabel()
        Me.lblKashiKei = New Framework.UI.JalnorexLabel()
        Me.lblGokei = New Framework.UI.JalnorexLabel()
        Me.lblDenpyoMonthFrom = New Framework.UI.JalnorexLabel()
        Me.lblMonthFrom = New Framework.UI.JalnorexLabel()
        Me.lblDenpyoMonthTo = New Framework.UI.JalnorexLabel()
        Me.lblMonthTo = New Framework.UI.JalnorexLabel()
        Me.lblMonthFromTo = New Framework.UI.JalnorexLabel()
        Me.lblDisdlayKamoku = New Framework.UI.JalnorexLabel()
        Me.lblDisdlayKamokuCode = New Framework.UI.JalnorexLabel()
        Me.lblDisdlayKamokuCodeColon = New Framework.UI.JalnorexLabel()
        Me.lblHyojiName = New Framework.UI.JalnorexLabel()
        Me.lblDisplayMaisu = New Framework.UI.JalnorexLabel()
        Me.lblMai = New Framework.UI.JalnorexLabel()
        Me.linDenpyoGokei = New Framework.UI.JalnorexLine()
        Me.linGokei = New Framework.UI.JalnorexLine()
        Me.linKashiKei = New Framework.UI.JalnorexLine()
        Me.linKariKei = New Framework.UI.JalnorexLine()
        Me.btnFilter = New Framework.UI.JalnorexButton()
        Me.uclDenpyoGokei = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKariKei = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKashiKei = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclGokei = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclDenpyoDate = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclDisplayMaisu = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlFilter = New Zai.Fw.UI.ZaiFwShiwakeFilterPanel()
        Me.uclFilter01 = New Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter02 = New Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter03 = New Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.lblFilterKari = New Framework.UI.JalnorexLabel()
        Me.uclFilter04 = New Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter05 = New Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter06 = New Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter07 = New Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter08 = New Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter09 = New Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.lblFilterKashi = New Framework.UI.JalnorexLabel()
        Me.uclFilter10 = New Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter11 = New Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter12 = New Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter13 = New Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter14 = New Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter15 = New Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter16 = New Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter17 = New Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter18 = New Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter19 = New Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter20 = New Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.btnFilterClear = New Framework.UI.JalnorexButton()
        CType(Me.vsbDenpyoIchiran, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiwakeMaisu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBaseArea.SuspendLayout()
        Me.pnlBaseList.SuspendLayout()
        Me.pnlBaseUserArea.SuspendLayout()
        Me.pnlBaseGetsuji.SuspendLayout()
        Me.pnlBaseInput.SuspendLayout()
        Me.pnlImage.SuspendLayout()
        CType(Me.picImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.epdShohizeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.epdKariSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.epdKashiSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.epdImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdNikkiChoList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFilter.SuspendLayout()
        Me.SuspendLayout()
        '
        'vsbDenpyoIchiran
        '
        Me.vsbDenpyoIchiran.Location = New System.Drawing.Point(977, 0)
        '
        'vsbDenpyoIchiran.ScrollBarInfo
        '
        Me.vsbDenpyoIchiran.ScrollBarInfo.Enabled = True
        Me.vsbDenpyoIchiran.ScrollBarInfo.LargeChange = CType(1, Short)
        Me.vsbDenpyoIchiran.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.vsbDenpyoIchiran.ScrollBarInfo.SetFocusOnClick = True
        Me.vsbDenpyoIchiran.Size = New System.Drawing.Size(16, 126)
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.SF12Enabled = False
        Me.uclBaseFunction.SF12KeyText = ""
        '
        'pnlBaseArea
        '
        Me.pnlBaseArea.Location = New System.Drawing.Point(0, 79)
        Me.pnlBaseArea.Size = New System.Drawing.Size(1014, 362)
        '
        'pnlBaseList
        '
        Me.pnlBaseList.Controls.Add(Me.dgdNikkiChoList)
        Me.pnlBaseList.Size = New System.Drawing.Size(1014, 90)
        Me.pnlBaseList.Controls.SetChildIndex(Me.vsbDenpyoIchiran, 0)
        Me.pnlBaseList.Controls.SetChildIndex(Me.dgdNikkiChoList, 0)
        '
        'pnlBaseUserArea
        '
        Me.pnlBaseUserArea.Controls.Add(Me.ZaiFw2ShoriSettei1)
        Me.pnlBaseUserArea.Controls.Add(Me.btnFilter)
        Me.pnlBaseUserArea.Controls.Add(Me.linKariKei)
        Me.pnlBaseUserArea.Controls.Add(Me.linKashiKei)
        Me.pnlBaseUserArea.Controls.Add(Me.linGokei)
        Me.pnlBaseUserArea.Controls.Add(Me.linDenpyoGokei)
        Me.pnlBaseUserArea.Controls.Add(Me.lblDenpyoGokei)
        Me.pnlBaseUserArea.Controls.Add(Me.uclDenpyoGokei)
        Me.pnlBaseUserArea.Controls.Add(Me.lblKariKei)
        Me.pnlBaseUserArea.Controls.Add(Me.uclKariKei)
        Me.pnlBaseUserArea.Controls.Add(Me.uclKashiKei)
        Me.pnlBaseUserArea.Controls.Add(Me.lblKashiKei)
        Me.pnlBaseUserArea.Controls.Add(Me.lblGokei)
        Me.pnlBaseUserArea.Controls.Add(Me.uclGokei)
        Me.pnlBaseUserArea.Controls.Add(Me.lblDenpyoMonthFrom)
        Me.pnlBaseUserArea.Controls.Add(Me.uclDenpyoDate)
        Me.pnlBaseUserArea.Controls.Add(Me.lblMonthFrom)
        Me.pnlBaseUserArea.Controls.Add(Me.lblDenpyoMonthTo)
        Me.pnlBaseUserArea.Controls.Add(Me.lblMonthTo)
        Me.pnlBaseUserArea.Controls.Add(Me.lblMonthFromTo)
        Me.pnlBaseUserArea.Controls.Add(Me.lblDisdlayKamoku)
        Me.pnlBaseUserArea.Controls.Add(Me.lblDisdlayKamokuCode)
        Me.pnlBaseUserArea.Controls.Add(Me.lblDisdlayKamokuCodeColon)
        Me.pnlBaseUserArea.Controls.Add(Me.lblHyojiName)
        Me.pnlBaseUserArea.Controls.Add(Me.uclDisplayMaisu)
        Me.pnlBaseUserArea.Controls.Add(Me.lblDisplayMaisu)
        Me.pnlBaseUserArea.Controls.Add(Me.lblMai)
        Me.pnlBaseUserArea.Controls.Add(Me.btnBack)
        Me.pnlBaseUserArea.Controls.Add(Me.pnlFilter)
        Me.pnlBaseUserArea.Location = New System.Drawing.Point(0, 0)
        Me.pnlBaseUserArea.Size = New System.Drawing.Size(1014, 79)
        Me.pnlBaseUserArea.Visible = True
        '
        'pnlBaseGetsuji
        '
        Me.pnlBaseGetsuji.Size = New System.Drawing.Size(1014, 0)
        Me.pnlBaseGetsuji.Visible = False
        '
        'GetsujiSelector1
        '
        Me.GetsujiSelector1.Button01DecisionState = Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.None
        Me.GetsujiSelector1.Button02DecisionState = Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.None
        Me.GetsujiSelector1.Button03DecisionState = Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.None
        Me.GetsujiSelector1.Button04DecisionState = Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.None
        Me.GetsujiSelector1.Button05DecisionState = Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.None
        Me.GetsujiSelector1.Button06DecisionState = Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.None
        Me.GetsujiSelector1.Button07DecisionState = Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.None
        Me.GetsujiSelector1.Button08DecisionState = Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.None
        Me.GetsujiSelector1.Button09DecisionState = Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.None
        Me.GetsujiSelector1.Button10DecisionState = Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.None
        Me.GetsujiSelector1.Button11DecisionState = Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.None
        Me.GetsujiSelector1.Button12DecisionState = Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.None
        Me.GetsujiSelector1.Button13DecisionState = Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.None
        Me.GetsujiSelector1.Button14DecisionState = Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.None
        Me.GetsujiSelector1.Button15DecisionState = Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.None
        Me.GetsujiSelector1.Button16DecisionState = Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.None
        '
        'pnlBaseInput
        '
        Me.pnlBaseInput.Location = New System.Drawing.Point(0, 441)
        '
        'pnlImage
        '
        Me.pnlImage.Size = New System.Drawing.Size(45, 66)
        '
        'picImage
        '
        Me.picImage.Size = New System.Drawing.Size(39, 60)
        '
        'LockImageList
        '
        Me.LockImageList.ImageStream = CType(resources.GetObject("LockImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LockImageList.Images.SetKeyName(0, "LockIconBig2.png")
        '
        'ClipNoteImageList
        '
        Me.ClipNoteImageList.ImageStream = CType(resources.GetObject("ClipNoteImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ClipNoteImageList.Images.SetKeyName(0, "")
        Me.ClipNoteImageList.Images.SetKeyName(1, "")
        Me.ClipNoteImageList.Images.SetKeyName(2, "")
        Me.ClipNoteImageList.Images.SetKeyName(3, "")
        '
        'btnBack
        '
        Me.btnBack.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnBack.Location = New System.Drawing.Point(2, -1)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(64, 24)
        Me.btnBack.TabIndex = 102
        Me.btnBack.TabStop = False
        Me.btnBack.Text = "←戻る"
        Me.btnBack.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'ZaiFw2ShoriSettei1
        '
        Me.ZaiFw2ShoriSettei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.ZaiFw2ShoriSettei1.Location = New System.Drawing.Point(883, 0)
        Me.ZaiFw2ShoriSettei1.Name = "ZaiFw2ShoriSettei1"
        Me.ZaiFw2ShoriSettei1.Size = New System.Drawing.Size(128, 24)
        Me.ZaiFw2ShoriSettei1.TabIndex = 117
        Me.ZaiFw2ShoriSettei1.TabStop = False
        '
        'dgdNikkiChoList
        '
        Me.dgdNikkiChoList.AlterLineColor = True
        Me.dgdNikkiChoList.AlternateMRowColor = True
        Me.dgdNikkiChoList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdNikkiChoList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdNikkiChoList.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdNikkiChoList.ColumnHeaders.Highlight = False
        Me.dgdNikkiChoList.CustomToolTipInfo = toolTipDataCollection2
        Me.dgdNikkiChoList.Data = CType(resources.GetObject("dgdNikkiChoList.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdNikkiChoList.EditType = GrapeCity.Win.ElTabelle.EditType.Control
        Me.dgdNikkiChoList.EvenBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.dgdNikkiChoList.ExitOnArrows = True
        Me.dgdNikkiChoList.GrayAreaColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.dgdNikkiChoList.HelpKind = Framework.Data.FwkConst.MultiRowSheetHelpKind.Popup
        Me.dgdNikkiChoList.HighlightColor = System.Drawing.Color.Moccasin
        Me.dgdNikkiChoList.Location = New System.Drawing.Point(8, 0)
        Me.dgdNikkiChoList.MaxMRows = 3
        Me.dgdNikkiChoList.MRowColorPattern = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(250, Byte), Integer)), System.Drawing.Color.White}
        Me.dgdNikkiChoList.Name = "dgdNikkiChoList"
        Me.dgdNikkiChoList.RowFooters.MaxMFooters = 3
        Me.dgdNikkiChoList.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdNikkiChoList.RowHeaders.Highlight = False
        Me.dgdNikkiChoList.RowHeaders.MaxMHeaders = 3
        Me.dgdNikkiChoList.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdNikkiChoList.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.UnFixed
        Me.dgdNikkiChoList.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Standard
        Me.dgdNikkiChoList.Size = New System.Drawing.Size(969, 95)
        Me.dgdNikkiChoList.TabIndex = 3
        Me.dgdNikkiChoList.TabStop = False
        Me.dgdNikkiChoList.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdNikkiChoList.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Free
        '
        'lblDenpyoGokei
        '
        appearance1.TextHAlignAsString = "Right"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblDenpyoGokei.Appearance = appearance1
        Me.lblDenpyoGokei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDenpyoGokei.Location = New System.Drawing.Point(866, 23)
        Me.lblDenpyoGokei.Name = "lblDenpyoGokei"
        Me.lblDenpyoGokei.Size = New System.Drawing.Size(133, 20)
        Me.lblDenpyoGokei.TabIndex = 138
        Me.lblDenpyoGokei.Tag = ""
        '
        'lblKariKei
        '
        appearance2.TextHAlignAsString = "Right"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblKariKei.Appearance = appearance2
        Me.lblKariKei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariKei.Location = New System.Drawing.Point(187, 23)
        Me.lblKariKei.Name = "lblKariKei"
        Me.lblKariKei.Size = New System.Drawing.Size(128, 20)
        Me.lblKariKei.TabIndex = 136
        Me.lblKariKei.Text = "10000"
        '
        'lblKashiKei
        '
        appearance3.TextHAlignAsString = "Right"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblKashiKei.Appearance = appearance3
        Me.lblKashiKei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiKei.Location = New System.Drawing.Point(406, 23)
        Me.lblKashiKei.Name = "lblKashiKei"
        Me.lblKashiKei.Size = New System.Drawing.Size(128, 20)
        Me.lblKashiKei.TabIndex = 135
        '
        'lblGokei
        '
        appearance4.TextHAlignAsString = "Right"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblGokei.Appearance = appearance4
        Me.lblGokei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGokei.Location = New System.Drawing.Point(625, 23)
        Me.lblGokei.Name = "lblGokei"
        Me.lblGokei.Size = New System.Drawing.Size(128, 20)
        Me.lblGokei.TabIndex = 134
        '
        'lblDenpyoMonthFrom
        '
        appearance5.TextVAlignAsString = "Middle"
        Me.lblDenpyoMonthFrom.Appearance = appearance5
        Me.lblDenpyoMonthFrom.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDenpyoMonthFrom.Location = New System.Drawing.Point(176, 2)
        Me.lblDenpyoMonthFrom.Name = "lblDenpyoMonthFrom"
        Me.lblDenpyoMonthFrom.Size = New System.Drawing.Size(24, 20)
        Me.lblDenpyoMonthFrom.TabIndex = 127
        '
        'lblMonthFrom
        '
        appearance6.TextVAlignAsString = "Middle"
        Me.lblMonthFrom.Appearance = appearance6
        Me.lblMonthFrom.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMonthFrom.Location = New System.Drawing.Point(200, 2)
        Me.lblMonthFrom.Name = "lblMonthFrom"
        Me.lblMonthFrom.Size = New System.Drawing.Size(24, 20)
        Me.lblMonthFrom.TabIndex = 126
        Me.lblMonthFrom.Text = "月"
        '
        'lblDenpyoMonthTo
        '
        appearance7.TextVAlignAsString = "Middle"
        Me.lblDenpyoMonthTo.Appearance = appearance7
        Me.lblDenpyoMonthTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDenpyoMonthTo.Location = New System.Drawing.Point(248, 2)
        Me.lblDenpyoMonthTo.Name = "lblDenpyoMonthTo"
        Me.lblDenpyoMonthTo.Size = New System.Drawing.Size(24, 20)
        Me.lblDenpyoMonthTo.TabIndex = 125
        '
        'lblMonthTo
        '
        appearance8.TextVAlignAsString = "Middle"
        Me.lblMonthTo.Appearance = appearance8
        Me.lblMonthTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMonthTo.Location = New System.Drawing.Point(272, 2)
        Me.lblMonthTo.Name = "lblMonthTo"
        Me.lblMonthTo.Size = New System.Drawing.Size(24, 20)
        Me.lblMonthTo.TabIndex = 130
        Me.lblMonthTo.Text = "月"
        '
        'lblMonthFromTo
        '
        appearance9.TextVAlignAsString = "Middle"
        Me.lblMonthFromTo.Appearance = appearance9
        Me.lblMonthFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMonthFromTo.Location = New System.Drawing.Point(224, 2)
        Me.lblMonthFromTo.Name = "lblMonthFromTo"
        Me.lblMonthFromTo.Size = New System.Drawing.Size(24, 20)
        Me.lblMonthFromTo.TabIndex = 129
        Me.lblMonthFromTo.Text = "～"
        '
        'lblDisdlayKamoku
        '
        appearance10.TextVAlignAsString = "Middle"
        Me.lblDisdlayKamoku.Appearance = appearance10
        Me.lblDisdlayKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDisdlayKamoku.Location = New System.Drawing.Point(312, 2)
        Me.lblDisdlayKamoku.Name = "lblDisdlayKamoku"
        Me.lblDisdlayKamoku.Size = New System.Drawing.Size(104, 20)
        Me.lblDisdlayKamoku.TabIndex = 128
        Me.lblDisdlayKamoku.Text = "合計表示科目"
        '
        'lblDisdlayKamokuCode
        '
        appearance11.TextHAlignAsString = "Right"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblDisdlayKamokuCode.Appearance = appearance11
        Me.lblDisdlayKamokuCode.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDisdlayKamokuCode.Location = New System.Drawing.Point(416, 2)
        Me.lblDisdlayKamokuCode.Name = "lblDisdlayKamokuCode"
        Me.lblDisdlayKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.lblDisdlayKamokuCode.TabIndex = 121
        '
        'lblDisdlayKamokuCodeColon
        '
        appearance12.TextVAlignAsString = "Middle"
        Me.lblDisdlayKamokuCodeColon.Appearance = appearance12
        Me.lblDisdlayKamokuCodeColon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDisdlayKamokuCodeColon.Location = New System.Drawing.Point(456, 2)
        Me.lblDisdlayKamokuCodeColon.Name = "lblDisdlayKamokuCodeColon"
        Me.lblDisdlayKamokuCodeColon.Size = New System.Drawing.Size(8, 20)
        Me.lblDisdlayKamokuCodeColon.TabIndex = 120
        Me.lblDisdlayKamokuCodeColon.Text = "："
        '
        'lblHyojiName
        '
        appearance13.TextVAlignAsString = "Middle"
        Me.lblHyojiName.Appearance = appearance13
        Me.lblHyojiName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHyojiName.Location = New System.Drawing.Point(464, 2)
        Me.lblHyojiName.Name = "lblHyojiName"
        Me.lblHyojiName.Size = New System.Drawing.Size(136, 20)
        Me.lblHyojiName.TabIndex = 122
        '
        'lblDisplayMaisu
        '
        appearance14.TextHAlignAsString = "Right"
        appearance14.TextVAlignAsString = "Middle"
        Me.lblDisplayMaisu.Appearance = appearance14
        Me.lblDisplayMaisu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDisplayMaisu.Location = New System.Drawing.Point(752, 2)
        Me.lblDisplayMaisu.Name = "lblDisplayMaisu"
        Me.lblDisplayMaisu.Size = New System.Drawing.Size(72, 20)
        Me.lblDisplayMaisu.TabIndex = 124
        '
        'lblMai
        '
        appearance15.TextVAlignAsString = "Middle"
        Me.lblMai.Appearance = appearance15
        Me.lblMai.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMai.Location = New System.Drawing.Point(824, 2)
        Me.lblMai.Name = "lblMai"
        Me.lblMai.Size = New System.Drawing.Size(24, 20)
        Me.lblMai.TabIndex = 123
        Me.lblMai.Text = "枚"
        '
        'linDenpyoGokei
        '
        Me.linDenpyoGokei.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.linDenpyoGokei.Location = New System.Drawing.Point(772, 40)
        Me.linDenpyoGokei.Name = "linDenpyoGokei"
        Me.linDenpyoGokei.Size = New System.Drawing.Size(225, 1)
        Me.linDenpyoGokei.TabIndex = 139
        Me.linDenpyoGokei.TabStop = False
        '
        'linGokei
        '
        Me.linGokei.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.linGokei.Location = New System.Drawing.Point(553, 40)
        Me.linGokei.Name = "linGokei"
        Me.linGokei.Size = New System.Drawing.Size(200, 1)
        Me.linGokei.TabIndex = 140
        Me.linGokei.TabStop = False
        '
        'linKashiKei
        '
        Me.linKashiKei.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.linKashiKei.Location = New System.Drawing.Point(334, 40)
        Me.linKashiKei.Name = "linKashiKei"
        Me.linKashiKei.Size = New System.Drawing.Size(200, 1)
        Me.linKashiKei.TabIndex = 141
        Me.linKashiKei.TabStop = False
        '
        'linKariKei
        '
        Me.linKariKei.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.linKariKei.Location = New System.Drawing.Point(115, 40)
        Me.linKariKei.Name = "linKariKei"
        Me.linKariKei.Size = New System.Drawing.Size(200, 1)
        Me.linKariKei.TabIndex = 142
        Me.linKariKei.TabStop = False
        '
        'btnFilter
        '
        Me.btnFilter.AcceptsFocus = False
        appearance16.TextHAlignAsString = "Left"
        appearance16.TextVAlignAsString = "Middle"
        Me.btnFilter.Appearance = appearance16
        Me.btnFilter.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnFilter.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnFilter.Location = New System.Drawing.Point(2, 23)
        Me.btnFilter.Margin = New System.Windows.Forms.Padding(15, 3, 3, 3)
        Me.btnFilter.Name = "btnFilter"
        Me.btnFilter.Size = New System.Drawing.Size(75, 22)
        Me.btnFilter.TabIndex = 147
        Me.btnFilter.TabStop = False
        Me.btnFilter.Text = "▲絞込指示"
        Me.btnFilter.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'uclDenpyoGokei
        '
        Me.uclDenpyoGokei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclDenpyoGokei.Location = New System.Drawing.Point(772, 23)
        Me.uclDenpyoGokei.Name = "uclDenpyoGokei"
        Me.uclDenpyoGokei.Size = New System.Drawing.Size(97, 20)
        Me.uclDenpyoGokei.TabIndex = 137
        Me.uclDenpyoGokei.TabStop = False
        Me.uclDenpyoGokei.Text = "伝票合計金額"
        '
        'uclKariKei
        '
        Me.uclKariKei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKariKei.Location = New System.Drawing.Point(115, 23)
        Me.uclKariKei.Name = "uclKariKei"
        Me.uclKariKei.Size = New System.Drawing.Size(72, 20)
        Me.uclKariKei.TabIndex = 131
        Me.uclKariKei.TabStop = False
        Me.uclKariKei.Text = "借方計"
        '
        'uclKashiKei
        '
        Me.uclKashiKei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKashiKei.Location = New System.Drawing.Point(334, 23)
        Me.uclKashiKei.Name = "uclKashiKei"
        Me.uclKashiKei.Size = New System.Drawing.Size(72, 20)
        Me.uclKashiKei.TabIndex = 132
        Me.uclKashiKei.TabStop = False
        Me.uclKashiKei.Text = "貸方計"
        '
        'uclGokei
        '
        Me.uclGokei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclGokei.Location = New System.Drawing.Point(553, 23)
        Me.uclGokei.Name = "uclGokei"
        Me.uclGokei.Size = New System.Drawing.Size(72, 20)
        Me.uclGokei.TabIndex = 133
        Me.uclGokei.TabStop = False
        Me.uclGokei.Text = "合計"
        '
        'uclDenpyoDate
        '
        Me.uclDenpyoDate.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclDenpyoDate.Location = New System.Drawing.Point(96, 2)
        Me.uclDenpyoDate.Name = "uclDenpyoDate"
        Me.uclDenpyoDate.Size = New System.Drawing.Size(80, 20)
        Me.uclDenpyoDate.TabIndex = 119
        Me.uclDenpyoDate.TabStop = False
        Me.uclDenpyoDate.Text = "表示月"
        '
        'uclDisplayMaisu
        '
        Me.uclDisplayMaisu.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclDisplayMaisu.Location = New System.Drawing.Point(672, 2)
        Me.uclDisplayMaisu.Name = "uclDisplayMaisu"
        Me.uclDisplayMaisu.Size = New System.Drawing.Size(80, 20)
        Me.uclDisplayMaisu.TabIndex = 118
        Me.uclDisplayMaisu.TabStop = False
        Me.uclDisplayMaisu.Text = "表示枚数"
        '
        'pnlFilter
        '
        Me.pnlFilter.AlwaysFilter = "IsFilterEdit=True"
        Me.pnlFilter.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlFilter.BumonProjectShiyoKbn = False
        Me.pnlFilter.Controls.Add(Me.uclFilter01)
        Me.pnlFilter.Controls.Add(Me.uclFilter02)
        Me.pnlFilter.Controls.Add(Me.uclFilter03)
        Me.pnlFilter.Controls.Add(Me.lblFilterKari)
        Me.pnlFilter.Controls.Add(Me.uclFilter04)
        Me.pnlFilter.Controls.Add(Me.uclFilter05)
        Me.pnlFilter.Controls.Add(Me.uclFilter06)
        Me.pnlFilter.Controls.Add(Me.uclFilter07)
        Me.pnlFilter.Controls.Add(Me.uclFilter08)
        Me.pnlFilter.Controls.Add(Me.uclFilter09)
        Me.pnlFilter.Controls.Add(Me.lblFilterKashi)
        Me.pnlFilter.Controls.Add(Me.uclFilter10)
        Me.pnlFilter.Controls.Add(Me.uclFilter11)
        Me.pnlFilter.Controls.Add(Me.uclFilter12)
        Me.pnlFilter.Controls.Add(Me.uclFilter13)
        Me.pnlFilter.Controls.Add(Me.uclFilter14)
        Me.pnlFilter.Controls.Add(Me.uclFilter15)
        Me.pnlFilter.Controls.Add(Me.uclFilter16)
        Me.pnlFilter.Controls.Add(Me.uclFilter17)
        Me.pnlFilter.Controls.Add(Me.uclFilter18)
        Me.pnlFilter.Controls.Add(Me.uclFilter19)
        Me.pnlFilter.Controls.Add(Me.uclFilter20)
        Me.pnlFilter.Controls.Add(Me.btnFilterClear)
        Me.pnlFilter.Data = Nothing
        Me.pnlFilter.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.pnlFilter.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlFilter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pnlFilter.Location = New System.Drawing.Point(2, 41)
        Me.pnlFilter.Margin = New System.Windows.Forms.Padding(0)
        '
        'pnlFilter.MyFlowLayoutPanel
        '
        Me.pnlFilter.MyFlowLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlFilter.MyFlowLayoutPanel.Location = New System.Drawing.Point(3, 3)
        Me.pnlFilter.MyFlowLayoutPanel.Name = "pnlCommonFillterPanel"
        Me.pnlFilter.MyFlowLayoutPanel.Size = New System.Drawing.Size(63, 0)
        Me.pnlFilter.MyFlowLayoutPanel.TabIndex = 0
        Me.pnlFilter.Name = "pnlFilter"
        Me.pnlFilter.ShohizeiEnabled = True
        Me.pnlFilter.Size = New System.Drawing.Size(961, 40)
        Me.pnlFilter.TabIndex = 143
        '
        'uclFilter01
        '
        Me.uclFilter01.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter01.Data = Nothing
        Me.uclFilter01.DisplayCodeColumnName = Nothing
        Me.uclFilter01.DisplayColumnName = "DenpyoNumber"
        Me.uclFilter01.DisplayValueFormat = ",5:#0"
        Me.uclFilter01.FilterName = "伝票番号"
        Me.uclFilter01.Filtter = ""
        Me.uclFilter01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter01.HojoCodeColumnName = Nothing
        Me.uclFilter01.HojoNameColumnName = Nothing
        Me.uclFilter01.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter01.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter01.Location = New System.Drawing.Point(3, 6)
        Me.uclFilter01.Margin = New System.Windows.Forms.Padding(3, 0, 3, 5)
        Me.uclFilter01.Name = "uclFilter01"
        Me.uclFilter01.Result = ""
        Me.uclFilter01.Size = New System.Drawing.Size(63, 16)
        Me.uclFilter01.Sorter = "DenpyoNumber"
        Me.uclFilter01.TabIndex = 120
        Me.uclFilter01.Text = "番号"
        Me.uclFilter01.UsageControlBumonProject = False
        Me.uclFilter01.UsageControlShohizei = False
        Me.uclFilter01.ValueColumnName = "DenpyoNumber"
        '
        'uclFilter02
        '
        Me.uclFilter02.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter02.Data = Nothing
        Me.uclFilter02.DisplayCodeColumnName = Nothing
        Me.uclFilter02.DisplayColumnName = "DenpyoDate"
        Me.uclFilter02.FilterName = "伝票日付"
        Me.uclFilter02.Filtter = ""
        Me.uclFilter02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter02.HojoCodeColumnName = Nothing
        Me.uclFilter02.HojoNameColumnName = Nothing
        Me.uclFilter02.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter02.IsDateOfShiwake = True
        Me.uclFilter02.KessanKbnColumnName = "KessanKbn"
        Me.uclFilter02.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter02.Location = New System.Drawing.Point(72, 5)
        Me.uclFilter02.Margin = New System.Windows.Forms.Padding(3, 5, 3, 1)
        Me.uclFilter02.Name = "uclFilter02"
        Me.uclFilter02.Result = ""
        Me.uclFilter02.Separator = "/"
        Me.uclFilter02.Size = New System.Drawing.Size(63, 16)
        Me.uclFilter02.Sorter = "Tsukisu,DenpyoDate"
        Me.uclFilter02.TabIndex = 122
        Me.uclFilter02.Text = "日付"
        Me.uclFilter02.UsageControlBumonProject = False
        Me.uclFilter02.UsageControlShohizei = False
        Me.uclFilter02.ValueColumnName = Nothing
        '
        'uclFilter03
        '
        Me.uclFilter03.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter03.Data = Nothing
        Me.uclFilter03.DisplayCodeColumnName = "NaibuTorihikiKbn"
        Me.uclFilter03.DisplayColumnName = "NaibuTorihikiKbn"
        Me.uclFilter03.FilterName = "内部取引"
        Me.uclFilter03.Filtter = ""
        Me.uclFilter03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter03.HojoCodeColumnName = Nothing
        Me.uclFilter03.HojoNameColumnName = Nothing
        Me.uclFilter03.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter03.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter03.Location = New System.Drawing.Point(72, 22)
        Me.uclFilter03.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.uclFilter03.Name = "uclFilter03"
        Me.uclFilter03.Result = ""
        Me.uclFilter03.Size = New System.Drawing.Size(63, 16)
        Me.uclFilter03.Sorter = "NaibuTorihikiKbn"
        Me.uclFilter03.TabIndex = 121
        Me.uclFilter03.Text = "内部"
        Me.uclFilter03.UsageControlBumonProject = False
        Me.uclFilter03.UsageControlShohizei = False
        Me.uclFilter03.ValueColumnName = "NaibuTorihikiKbn"
        '
        'lblFilterKari
        '
        appearance17.BackColor = System.Drawing.Color.YellowGreen
        Me.lblFilterKari.Appearance = appearance17
        Me.lblFilterKari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFilterKari.Location = New System.Drawing.Point(146, 5)
        Me.lblFilterKari.Margin = New System.Windows.Forms.Padding(8, 5, 1, 3)
        Me.lblFilterKari.Name = "lblFilterKari"
        Me.lblFilterKari.Size = New System.Drawing.Size(20, 33)
        Me.lblFilterKari.TabIndex = 131
        Me.lblFilterKari.Text = "借" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "方"
        '
        'uclFilter04
        '
        Me.uclFilter04.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter04.Data = Nothing
        Me.uclFilter04.DisplayCodeColumnName = "KariKamokuCodeChar"
        Me.uclFilter04.DisplayColumnName = "KariHyojiName"
        Me.uclFilter04.FilterName = "借方 勘定科目・補助科目"
        Me.uclFilter04.Filtter = ""
        Me.uclFilter04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter04.HojoCodeColumnName = "KariHojoCode"
        Me.uclFilter04.HojoNameColumnName = "KariHojoHyojiName"
        Me.uclFilter04.HojoShiyoKbnColumnName = "KariHojoShiyoKbn"
        Me.uclFilter04.IsKamoku = True
        Me.uclFilter04.IsNameJoin = True
        Me.uclFilter04.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter04.Location = New System.Drawing.Point(170, 5)
        Me.uclFilter04.Margin = New System.Windows.Forms.Padding(3, 5, 3, 1)
        Me.uclFilter04.Name = "uclFilter04"
        Me.uclFilter04.Result = ""
        Me.uclFilter04.Size = New System.Drawing.Size(63, 16)
        Me.uclFilter04.Sorter = "KariSerchCode"
        Me.uclFilter04.TabIndex = 118
        Me.uclFilter04.Text = "科目"
        Me.uclFilter04.UsageControlBumonProject = False
        Me.uclFilter04.UsageControlShohizei = False
        Me.uclFilter04.ValueColumnName = "KariSerchCode"
        '
        'uclFilter05
        '
        Me.uclFilter05.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter05.Data = Nothing
        Me.uclFilter05.DisplayCodeColumnName = "KariBumonCode"
        Me.uclFilter05.DisplayColumnName = "KariBumonName"
        Me.uclFilter05.FilterName = "借方 部門"
        Me.uclFilter05.Filtter = "KariBumonProjectKbn=True"
        Me.uclFilter05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter05.HojoCodeColumnName = Nothing
        Me.uclFilter05.HojoNameColumnName = Nothing
        Me.uclFilter05.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter05.IsNameJoin = True
        Me.uclFilter05.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter05.Location = New System.Drawing.Point(170, 22)
        Me.uclFilter05.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.uclFilter05.Name = "uclFilter05"
        Me.uclFilter05.Result = ""
        Me.uclFilter05.Size = New System.Drawing.Size(63, 16)
        Me.uclFilter05.Sorter = "KariBumonCode"
        Me.uclFilter05.TabIndex = 119
        Me.uclFilter05.Text = "部門"
        Me.uclFilter05.UsageControlBumonProject = True
        Me.uclFilter05.UsageControlShohizei = False
        Me.uclFilter05.ValueColumnName = "KariBumonCode"
        '
        'uclFilter06
        '
        Me.uclFilter06.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter06.Data = Nothing
        Me.uclFilter06.DisplayCodeColumnName = "KariInputKbn"
        Me.uclFilter06.DisplayColumnName = "KariInputKbnName3"
        Me.uclFilter06.FilterName = "借方 入力区分"
        Me.uclFilter06.Filtter = ""
        Me.uclFilter06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter06.HojoCodeColumnName = Nothing
        Me.uclFilter06.HojoNameColumnName = Nothing
        Me.uclFilter06.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter06.IsNameJoin = True
        Me.uclFilter06.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter06.Location = New System.Drawing.Point(239, 5)
        Me.uclFilter06.Margin = New System.Windows.Forms.Padding(3, 5, 3, 1)
        Me.uclFilter06.Name = "uclFilter06"
        Me.uclFilter06.Result = ""
        Me.uclFilter06.Size = New System.Drawing.Size(63, 16)
        Me.uclFilter06.Sorter = "KariInputKbn"
        Me.uclFilter06.TabIndex = 123
        Me.uclFilter06.Text = "入力"
        Me.uclFilter06.UsageControlBumonProject = False
        Me.uclFilter06.UsageControlShohizei = True
        Me.uclFilter06.ValueColumnName = "KariInputKbn"
        '
        'uclFilter07
        '
        Me.uclFilter07.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter07.Data = Nothing
        Me.uclFilter07.DisplayCodeColumnName = "KariZeiritsuKbn"
        Me.uclFilter07.DisplayColumnName = "KariZeiritsuName"
        Me.uclFilter07.FilterName = "借方 税率区分"
        Me.uclFilter07.Filtter = ""
        Me.uclFilter07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter07.HojoCodeColumnName = Nothing
        Me.uclFilter07.HojoNameColumnName = Nothing
        Me.uclFilter07.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter07.IsNameJoin = True
        Me.uclFilter07.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter07.Location = New System.Drawing.Point(239, 22)
        Me.uclFilter07.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.uclFilter07.Name = "uclFilter07"
        Me.uclFilter07.Result = ""
        Me.uclFilter07.Size = New System.Drawing.Size(63, 16)
        Me.uclFilter07.Sorter = "KariZeiritsuKbn"
        Me.uclFilter07.TabIndex = 124
        Me.uclFilter07.Text = "税率"
        Me.uclFilter07.UsageControlBumonProject = False
        Me.uclFilter07.UsageControlShohizei = True
        Me.uclFilter07.ValueColumnName = "KariZeiritsuKbn"
        '
        'uclFilter08
        '
        Me.uclFilter08.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter08.Data = Nothing
        Me.uclFilter08.DisplayCodeColumnName = "KariKazeiKbn"
        Me.uclFilter08.DisplayColumnName = "KariKazeiKbnName3"
        Me.uclFilter08.FilterName = "借方 課税区分"
        Me.uclFilter08.Filtter = ""
        Me.uclFilter08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter08.HojoCodeColumnName = Nothing
        Me.uclFilter08.HojoNameColumnName = Nothing
        Me.uclFilter08.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter08.IsNameJoin = True
        Me.uclFilter08.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter08.Location = New System.Drawing.Point(308, 5)
        Me.uclFilter08.Margin = New System.Windows.Forms.Padding(3, 5, 3, 1)
        Me.uclFilter08.Name = "uclFilter08"
        Me.uclFilter08.Result = ""
        Me.uclFilter08.Size = New System.Drawing.Size(63, 16)
        Me.uclFilter08.Sorter = "KariKazeiKbn"
        Me.uclFilter08.TabIndex = 125
        Me.uclFilter08.Text = "課税"
        Me.uclFilter08.UsageControlBumonProject = False
        Me.uclFilter08.UsageControlShohizei = True
        Me.uclFilter08.ValueColumnName = "KariKazeiKbn"
        '
        'uclFilter09
        '
        Me.uclFilter09.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter09.Data = Nothing
        Me.uclFilter09.DisplayCodeColumnName = "KariSeikyuKbnCode"
        Me.uclFilter09.DisplayColumnName = "KariSeikyuKbnName"
        Me.uclFilter09.FilterName = "借方 請求区分"
        Me.uclFilter09.Filtter = ""
        Me.uclFilter09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter09.HojoCodeColumnName = Nothing
        Me.uclFilter09.HojoNameColumnName = Nothing
        Me.uclFilter09.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter09.IsNameJoin = True
        Me.uclFilter09.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter09.Location = New System.Drawing.Point(308, 22)
        Me.uclFilter09.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.uclFilter09.Name = "uclFilter09"
        Me.uclFilter09.Result = ""
        Me.uclFilter09.Size = New System.Drawing.Size(63, 16)
        Me.uclFilter09.Sorter = "KariSeikyuKbn"
        Me.uclFilter09.TabIndex = 126
        Me.uclFilter09.Text = SeikyuMeisaiText2
        Me.uclFilter09.UsageControlBumonProject = False
        Me.uclFilter09.UsageControlShohizei = True
        Me.uclFilter09.ValueColumnName = "KariSeikyuSearch"
        '
        'lblFilterKashi
        '
        appearance18.BackColor = System.Drawing.Color.YellowGreen
        Me.lblFilterKashi.Appearance = appearance18
        Me.lblFilterKashi.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFilterKashi.Location = New System.Drawing.Point(382, 5)
        Me.lblFilterKashi.Margin = New System.Windows.Forms.Padding(8, 5, 1, 3)
        Me.lblFilterKashi.Name = "lblFilterKashi"
        Me.lblFilterKashi.Size = New System.Drawing.Size(20, 33)
        Me.lblFilterKashi.TabIndex = 132
        Me.lblFilterKashi.Text = "貸" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "方"
        '
        'uclFilter10
        '
        Me.uclFilter10.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter10.Data = Nothing
        Me.uclFilter10.DisplayCodeColumnName = "KashiKamokuCodeChar"
        Me.uclFilter10.DisplayColumnName = "KashiHyojiName"
        Me.uclFilter10.FilterName = "貸方 勘定科目・補助科目"
        Me.uclFilter10.Filtter = ""
        Me.uclFilter10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter10.HojoCodeColumnName = "KashiHojoCode"
        Me.uclFilter10.HojoNameColumnName = "KashiHojoHyojiName"
        Me.uclFilter10.HojoShiyoKbnColumnName = "KashiHojoShiyoKbn"
        Me.uclFilter10.IsKamoku = True
        Me.uclFilter10.IsNameJoin = True
        Me.uclFilter10.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter10.Location = New System.Drawing.Point(406, 5)
        Me.uclFilter10.Margin = New System.Windows.Forms.Padding(3, 5, 3, 1)
        Me.uclFilter10.Name = "uclFilter10"
        Me.uclFilter10.Result = ""
        Me.uclFilter10.Size = New System.Drawing.Size(63, 16)
        Me.uclFilter10.Sorter = "KashiSerchCode"
        Me.uclFilter10.TabIndex = 133
        Me.uclFilter10.Text = "科目"
        Me.uclFilter10.UsageControlBumonProject = False
        Me.uclFilter10.UsageControlShohizei = False
        Me.uclFilter10.ValueColumnName = "KashiSerchCode"
        '
        'uclFilter11
        '
        Me.uclFilter11.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter11.Data = Nothing
        Me.uclFilter11.DisplayCodeColumnName = "KashiBumonCode"
        Me.uclFilter11.DisplayColumnName = "KashiBumonName"
        Me.uclFilter11.FilterName = "貸方 部門"
        Me.uclFilter11.Filtter = "KashiBumonProjectKbn=True"
        Me.uclFilter11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter11.HojoCodeColumnName = Nothing
        Me.uclFilter11.HojoNameColumnName = Nothing
        Me.uclFilter11.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter11.IsNameJoin = True
        Me.uclFilter11.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter11.Location = New System.Drawing.Point(406, 22)
        Me.uclFilter11.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.uclFilter11.Name = "uclFilter11"
        Me.uclFilter11.Result = ""
        Me.uclFilter11.Size = New System.Drawing.Size(63, 16)
        Me.uclFilter11.Sorter = "KashiBumonCode"
        Me.uclFilter11.TabIndex = 134
        Me.uclFilter11.Text = "部門"
        Me.uclFilter11.UsageControlBumonProject = True
        Me.uclFilter11.UsageControlShohizei = False
        Me.uclFilter11.ValueColumnName = "KashiBumonCode"
        '
        'uclFilter12
        '
        Me.uclFilter12.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter12.Data = Nothing
        Me.uclFilter12.DisplayCodeColumnName = "KashiInputKbn"
        Me.uclFilter12.DisplayColumnName = "KashiInputKbnName3"
        Me.uclFilter12.FilterName = "貸方 入力区分"
        Me.uclFilter12.Filtter = ""
        Me.uclFilter12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter12.HojoCodeColumnName = Nothing
        Me.uclFilter12.HojoNameColumnName = Nothing
        Me.uclFilter12.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter12.IsNameJoin = True
        Me.uclFilter12.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter12.Location = New System.Drawing.Point(475, 5)
        Me.uclFilter12.Margin = New System.Windows.Forms.Padding(3, 5, 3, 1)
        Me.uclFilter12.Name = "uclFilter12"
        Me.uclFilter12.Result = ""
        Me.uclFilter12.Size = New System.Drawing.Size(63, 16)
        Me.uclFilter12.Sorter = "KashiInputKbn"
        Me.uclFilter12.TabIndex = 135
        Me.uclFilter12.Text = "入力"
        Me.uclFilter12.UsageControlBumonProject = False
        Me.uclFilter12.UsageControlShohizei = True
        Me.uclFilter12.ValueColumnName = "KashiInputKbn"
        '
        'uclFilter13
        '
        Me.uclFilter13.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter13.Data = Nothing
        Me.uclFilter13.DisplayCodeColumnName = "KashiZeiritsuKbn"
        Me.uclFilter13.DisplayColumnName = "KashiZeiritsuName"
        Me.uclFilter13.FilterName = "貸方 税率区分"
        Me.uclFilter13.Filtter = ""
        Me.uclFilter13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter13.HojoCodeColumnName = Nothing
        Me.uclFilter13.HojoNameColumnName = Nothing
        Me.uclFilter13.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter13.IsNameJoin = True
        Me.uclFilter13.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter13.Location = New System.Drawing.Point(475, 22)
        Me.uclFilter13.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.uclFilter13.Name = "uclFilter13"
        Me.uclFilter13.Result = ""
        Me.uclFilter13.Size = New System.Drawing.Size(63, 16)
        Me.uclFilter13.Sorter = "KashiZeiritsuKbn"
        Me.uclFilter13.TabIndex = 136
        Me.uclFilter13.Text = "税率"
        Me.uclFilter13.UsageControlBumonProject = False
        Me.uclFilter13.UsageControlShohizei = True
        Me.uclFilter13.ValueColumnName = "KashiZeiritsuKbn"
        '
        'uclFilter14
        '
        Me.uclFilter14.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter14.Data = Nothing
        Me.uclFilter14.DisplayCodeColumnName = "KashiKazeiKbn"
        Me.uclFilter14.DisplayColumnName = "KashiKazeiKbnName3"
        Me.uclFilter14.FilterName = "貸方 課税区分"
        Me.uclFilter14.Filtter = ""
        Me.uclFilter14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter14.HojoCodeColumnName = Nothing
        Me.uclFilter14.HojoNameColumnName = Nothing
        Me.uclFilter14.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter14.IsNameJoin = True
        Me.uclFilter14.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter14.Location = New System.Drawing.Point(544, 5)
        Me.uclFilter14.Margin = New System.Windows.Forms.Padding(3, 5, 3, 1)
        Me.uclFilter14.Name = "uclFilter14"
        Me.uclFilter14.Result = ""
        Me.uclFilter14.Size = New System.Drawing.Size(63, 16)
        Me.uclFilter14.Sorter = "KashiKazeiKbn"
        Me.uclFilter14.TabIndex = 137
        Me.uclFilter14.Text = "課税"
        Me.uclFilter14.UsageControlBumonProject = False
        Me.uclFilter14.UsageControlShohizei = True
        Me.uclFilter14.ValueColumnName = "KashiKazeiKbn"
        '
        'uclFilter15
        '
        Me.uclFilter15.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter15.Data = Nothing
        Me.uclFilter15.DisplayCodeColumnName = "KashiSeikyuKbnCode"
        Me.uclFilter15.DisplayColumnName = "KashiSeikyuKbnName"
        Me.uclFilter15.FilterName = "貸方 請求区分"
        Me.uclFilter15.Filtter = ""
        Me.uclFilter15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter15.HojoCodeColumnName = Nothing
        Me.uclFilter15.HojoNameColumnName = Nothing
        Me.uclFilter15.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter15.IsNameJoin = True
        Me.uclFilter15.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter15.Location = New System.Drawing.Point(544, 22)
        Me.uclFilter15.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.uclFilter15.Name = "uclFilter15"
        Me.uclFilter15.Result = ""
        Me.uclFilter15.Size = New System.Drawing.Size(63, 16)
        Me.uclFilter15.Sorter = "KashiSeikyuKbn"
        Me.uclFilter15.TabIndex = 138
        Me.uclFilter15.Text = SeikyuMeisaiText2
        Me.uclFilter15.UsageControlBumonProject = False
        Me.uclFilter15.UsageControlShohizei = True
        Me.uclFilter15.ValueColumnName = "KashiSeikyuSearch"
        '
        'uclFilter16
        '
        Me.uclFilter16.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter16.Data = Nothing
        Me.uclFilter16.DisplayCodeColumnName = "Kingaku"
        Me.uclFilter16.DisplayColumnName = "Kingaku"
        Me.uclFilter16.DisplayValueFormat = ",17:#,0"
        Me.uclFilter16.FilterName = "金額"
        Me.uclFilter16.Filtter = ""
        Me.uclFilter16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter16.HojoCodeColumnName = Nothing
        Me.uclFilter16.HojoNameColumnName = Nothing
        Me.uclFilter16.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter16.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter16.Location = New System.Drawing.Point(620, 5)
        Me.uclFilter16.Margin = New System.Windows.Forms.Padding(10, 5, 3, 5)
        Me.uclFilter16.Name = "uclFilter16"
        Me.uclFilter16.Result = ""
        Me.uclFilter16.Size = New System.Drawing.Size(62, 16)
        Me.uclFilter16.Sorter = "Kingaku"
        Me.uclFilter16.TabIndex = 127
        Me.uclFilter16.Text = "金額"
        Me.uclFilter16.UsageControlBumonProject = False
        Me.uclFilter16.UsageControlShohizei = False
        Me.uclFilter16.UseSingleValueSerch = True
        Me.uclFilter16.ValueColumnName = "Kingaku"
        '
        'uclFilter17
        '
        Me.uclFilter17.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter17.Data = Nothing
        Me.uclFilter17.DisplayCodeColumnName = "Tekiyo"
        Me.uclFilter17.DisplayColumnName = "Tekiyo"
        Me.uclFilter17.FilterName = "摘要"
        Me.uclFilter17.Filtter = ""
        Me.uclFilter17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter17.HojoCodeColumnName = Nothing
        Me.uclFilter17.HojoNameColumnName = Nothing
        Me.uclFilter17.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter17.IsNullOrEmptyOrSpaceReplaceShow = True
        Me.uclFilter17.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter17.Location = New System.Drawing.Point(688, 5)
        Me.uclFilter17.Margin = New System.Windows.Forms.Padding(3, 5, 3, 1)
        Me.uclFilter17.Name = "uclFilter17"
        Me.uclFilter17.Result = ""
        Me.uclFilter17.Size = New System.Drawing.Size(66, 16)
        Me.uclFilter17.Sorter = "Tekiyo"
        Me.uclFilter17.TabIndex = 130
        Me.uclFilter17.Text = "摘要"
        Me.uclFilter17.UsageControlBumonProject = False
        Me.uclFilter17.UsageControlShohizei = False
        Me.uclFilter17.UsePartialSearch = True
        Me.uclFilter17.ValueColumnName = "Tekiyo"
        '
        'uclFilter18
        '
        Me.uclFilter18.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter18.Data = Nothing
        Me.uclFilter18.DisplayCodeColumnName = Nothing
        Me.uclFilter18.DisplayColumnName = "TokureiName"
        Me.uclFilter18.FilterName = "帳簿のみ保存の特例"
        Me.uclFilter18.Filtter = ""
        Me.uclFilter18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter18.HojoCodeColumnName = Nothing
        Me.uclFilter18.HojoNameColumnName = Nothing
        Me.uclFilter18.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter18.IsNullOrEmptyOrSpaceReplaceShow = True
        Me.uclFilter18.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter18.Location = New System.Drawing.Point(688, 22)
        Me.uclFilter18.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.uclFilter18.Name = "uclFilter18"
        Me.uclFilter18.Result = ""
        Me.uclFilter18.Size = New System.Drawing.Size(66, 16)
        Me.uclFilter18.Sorter = "TokureiName"
        Me.uclFilter18.TabIndex = 143
        Me.uclFilter18.Text = "特例"
        Me.uclFilter18.UsageControlBumonProject = False
        Me.uclFilter18.UsageControlShohizei = True
        Me.uclFilter18.ValueColumnName = "TokureiName"
        '
        'uclFilter19
        '
        Me.uclFilter19.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter19.Data = Nothing
        Me.uclFilter19.DisplayCodeColumnName = Nothing
        Me.uclFilter19.DisplayColumnName = "FusenColorKbnName"
        Me.uclFilter19.FilterName = "付箋紙"
        Me.uclFilter19.Filtter = ""
        Me.uclFilter19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter19.HojoCodeColumnName = Nothing
        Me.uclFilter19.HojoNameColumnName = Nothing
        Me.uclFilter19.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter19.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter19.Location = New System.Drawing.Point(760, 5)
        Me.uclFilter19.Margin = New System.Windows.Forms.Padding(3, 5, 3, 1)
        Me.uclFilter19.Name = "uclFilter19"
        Me.uclFilter19.Result = ""
        Me.uclFilter19.Size = New System.Drawing.Size(66, 16)
        Me.uclFilter19.Sorter = "FusenColorKbn"
        Me.uclFilter19.TabIndex = 144
        Me.uclFilter19.Text = "付箋"
        Me.uclFilter19.UsageControlBumonProject = False
        Me.uclFilter19.UsageControlShohizei = False
        Me.uclFilter19.ValueColumnName = "FusenColorKbn"
        '
        'uclFilter20
        '
        Me.uclFilter20.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter20.Data = Nothing
        Me.uclFilter20.DisplayCodeColumnName = Nothing
        Me.uclFilter20.DisplayColumnName = "KakuninMarkName"
        Me.uclFilter20.FilterName = "確認マーク"
        Me.uclFilter20.Filtter = ""
        Me.uclFilter20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter20.HojoCodeColumnName = Nothing
        Me.uclFilter20.HojoNameColumnName = Nothing
        Me.uclFilter20.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter20.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter20.Location = New System.Drawing.Point(760, 22)
        Me.uclFilter20.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.uclFilter20.Name = "uclFilter20"
        Me.uclFilter20.Result = ""
        Me.uclFilter20.Size = New System.Drawing.Size(66, 16)
        Me.uclFilter20.Sorter = "KakuninMarkNaibuID"
        Me.uclFilter20.TabIndex = 145
        Me.uclFilter20.Text = F10KeyDispInput
        Me.uclFilter20.UsageControlBumonProject = False
        Me.uclFilter20.UsageControlShohizei = False
        Me.uclFilter20.ValueColumnName = "KakuninMarkNaibuID"
        '
        'btnFilterClear
        '
        Me.btnFilterClear.AcceptsFocus = False
        Me.btnFilterClear.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnFilterClear.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnFilterClear.Location = New System.Drawing.Point(844, 3)
        Me.btnFilterClear.Margin = New System.Windows.Forms.Padding(15, 3, 3, 3)
        Me.btnFilterClear.Name = "btnFilterClear"
        Me.btnFilterClear.Size = New System.Drawing.Size(75, 35)
        Me.btnFilterClear.TabIndex = 146
        Me.btnFilterClear.TabStop = False
        Me.btnFilterClear.Text = "すべての" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "絞込解除"
        Me.btnFilterClear.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'frmZaiSwNikkichoInput
        '
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Name = "frmZaiSwNikkichoInput"
        Me.Text = "日記帳訂正画面"
        Me.UseExclusion = False
        Me.UseGetsujiArea = False
        Me.UseMenuArea = False
        CType(Me.vsbDenpyoIchiran, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiwakeMaisu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBaseArea.ResumeLayout(False)
        Me.pnlBaseList.ResumeLayout(False)
        Me.pnlBaseUserArea.ResumeLayout(False)
        Me.pnlBaseGetsuji.ResumeLayout(False)
        Me.pnlBaseInput.ResumeLayout(False)
        Me.pnlImage.ResumeLayout(False)
        CType(Me.picImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.epdShohizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.epdKariSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.epdKashiSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.epdImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdNikkiChoList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFilter.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
