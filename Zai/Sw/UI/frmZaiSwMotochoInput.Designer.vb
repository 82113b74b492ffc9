Partial Public Class frmZaiSwMotochoInput
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwZaimu2InputBase


    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim CustomToolTipInfo15 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSwMotochoInput))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.dgdMotochoList = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.lblKazeiKbnHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromDenpyoMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblToDenpyoMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblToMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromToMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBumonName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBumonCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHyphen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKamokuHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHojoCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKamokuCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnBack = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.ZaiFw2ShoriSettei1 = New Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ShoriSettei()
        Me.pnlFilter = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterPanel()
        Me.uclFilter01 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter02 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter03 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.lblFilterJi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclFilter04 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter05 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter06 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter07 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter08 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter09 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.lblFilterAite = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclFilter10 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter11 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter12 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter13 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter14 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter15 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter16 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter17 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter18 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter19 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter20 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.uclFilter21 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl()
        Me.btnFilterClear = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.uclDenpyoDate = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclBumon = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.btnFilter = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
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
        CType(Me.dgdMotochoList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFilter.SuspendLayout()
        Me.SuspendLayout()
        '
        'vsbDenpyoIchiran
        '
        Me.vsbDenpyoIchiran.ScrollBarInfo.Enabled = True
        Me.vsbDenpyoIchiran.ScrollBarInfo.LargeChange = 1
        Me.vsbDenpyoIchiran.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.vsbDenpyoIchiran.ScrollBarInfo.SetFocusOnClick = True
        Me.vsbDenpyoIchiran.Size = New System.Drawing.Size(17, 125)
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
        Me.pnlBaseArea.Location = New System.Drawing.Point(0, 84)
        Me.pnlBaseArea.Size = New System.Drawing.Size(1014, 357)
        '
        'pnlBaseList
        '
        Me.pnlBaseList.Controls.Add(Me.dgdMotochoList)
        Me.pnlBaseList.Size = New System.Drawing.Size(1014, 85)
        Me.pnlBaseList.Controls.SetChildIndex(Me.vsbDenpyoIchiran, 0)
        Me.pnlBaseList.Controls.SetChildIndex(Me.dgdMotochoList, 0)
        '
        'pnlBaseUserArea
        '
        Me.pnlBaseUserArea.Controls.Add(Me.btnFilter)
        Me.pnlBaseUserArea.Controls.Add(Me.ZaiFw2ShoriSettei1)
        Me.pnlBaseUserArea.Controls.Add(Me.lblKazeiKbnHyojiName)
        Me.pnlBaseUserArea.Controls.Add(Me.lblFromDenpyoMonth)
        Me.pnlBaseUserArea.Controls.Add(Me.lblFromMonth)
        Me.pnlBaseUserArea.Controls.Add(Me.lblToDenpyoMonth)
        Me.pnlBaseUserArea.Controls.Add(Me.lblToMonth)
        Me.pnlBaseUserArea.Controls.Add(Me.lblFromToMonth)
        Me.pnlBaseUserArea.Controls.Add(Me.uclDenpyoDate)
        Me.pnlBaseUserArea.Controls.Add(Me.lblBumonName)
        Me.pnlBaseUserArea.Controls.Add(Me.lblBumonCode)
        Me.pnlBaseUserArea.Controls.Add(Me.uclBumon)
        Me.pnlBaseUserArea.Controls.Add(Me.lblHyphen)
        Me.pnlBaseUserArea.Controls.Add(Me.lblKamokuHyojiName)
        Me.pnlBaseUserArea.Controls.Add(Me.lblHojoCode)
        Me.pnlBaseUserArea.Controls.Add(Me.lblKamokuCode)
        Me.pnlBaseUserArea.Controls.Add(Me.btnBack)
        Me.pnlBaseUserArea.Controls.Add(Me.pnlFilter)
        Me.pnlBaseUserArea.Location = New System.Drawing.Point(0, 0)
        Me.pnlBaseUserArea.Size = New System.Drawing.Size(1014, 84)
        Me.pnlBaseUserArea.Visible = True
        '
        'pnlBaseGetsuji
        '
        Me.pnlBaseGetsuji.Size = New System.Drawing.Size(1014, 0)
        Me.pnlBaseGetsuji.Visible = False
        '
        'GetsujiSelector1
        '
        Me.GetsujiSelector1.Button01DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.NotSelected
        Me.GetsujiSelector1.Button02DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.NotSelected
        Me.GetsujiSelector1.Button03DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.NotSelected
        Me.GetsujiSelector1.Button04DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.NotSelected
        Me.GetsujiSelector1.Button05DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.NotSelected
        Me.GetsujiSelector1.Button06DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.NotSelected
        Me.GetsujiSelector1.Button07DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.NotSelected
        Me.GetsujiSelector1.Button08DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.NotSelected
        Me.GetsujiSelector1.Button09DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.NotSelected
        Me.GetsujiSelector1.Button10DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.NotSelected
        Me.GetsujiSelector1.Button11DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.NotSelected
        Me.GetsujiSelector1.Button12DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.NotSelected
        Me.GetsujiSelector1.Button13DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.NotSelected
        Me.GetsujiSelector1.Button14DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.NotSelected
        Me.GetsujiSelector1.Button15DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.NotSelected
        Me.GetsujiSelector1.Button16DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.NotSelected
        '
        'pnlBaseInput
        '
        Me.pnlBaseInput.Location = New System.Drawing.Point(0, 441)
        '
        'pnlImage
        '
        Me.pnlImage.Size = New System.Drawing.Size(45, 87)
        '
        'picImage
        '
        Me.picImage.Size = New System.Drawing.Size(39, 81)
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
        'dgdMotochoList
        '
        Me.dgdMotochoList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdMotochoList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdMotochoList.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdMotochoList.ColumnHeaders.Highlight = False
        Me.dgdMotochoList.CustomToolTipInfo = CustomToolTipInfo15
        Me.dgdMotochoList.Data = CType(resources.GetObject("dgdMotochoList.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdMotochoList.EditType = GrapeCity.Win.ElTabelle.EditType.OverType
        Me.dgdMotochoList.ExitOnArrows = True
        Me.dgdMotochoList.GrayAreaColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.dgdMotochoList.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.Both
        Me.dgdMotochoList.HighlightColor = System.Drawing.Color.Moccasin
        Me.dgdMotochoList.Location = New System.Drawing.Point(4, 0)
        Me.dgdMotochoList.MaxMRows = 3
        Me.dgdMotochoList.Name = "dgdMotochoList"
        Me.dgdMotochoList.RowFooters.MaxMFooters = 3
        Me.dgdMotochoList.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdMotochoList.RowHeaders.Highlight = False
        Me.dgdMotochoList.RowHeaders.MaxMHeaders = 3
        Me.dgdMotochoList.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdMotochoList.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.EditableCells
        Me.dgdMotochoList.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Cell
        Me.dgdMotochoList.Size = New System.Drawing.Size(989, 153)
        Me.dgdMotochoList.TabIndex = 3
        Me.dgdMotochoList.TabStop = False
        Me.dgdMotochoList.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdMotochoList.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Normal
        '
        'lblKazeiKbnHyojiName
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKazeiKbnHyojiName.Appearance = Appearance1
        Me.lblKazeiKbnHyojiName.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiKbnHyojiName.Location = New System.Drawing.Point(290, 1)
        Me.lblKazeiKbnHyojiName.Name = "lblKazeiKbnHyojiName"
        Me.lblKazeiKbnHyojiName.Size = New System.Drawing.Size(160, 24)
        Me.lblKazeiKbnHyojiName.TabIndex = 106
        '
        'lblFromDenpyoMonth
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFromDenpyoMonth.Appearance = Appearance2
        Me.lblFromDenpyoMonth.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromDenpyoMonth.Location = New System.Drawing.Point(756, 1)
        Me.lblFromDenpyoMonth.Name = "lblFromDenpyoMonth"
        Me.lblFromDenpyoMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromDenpyoMonth.TabIndex = 115
        '
        'lblFromMonth
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFromMonth.Appearance = Appearance3
        Me.lblFromMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromMonth.Location = New System.Drawing.Point(776, 1)
        Me.lblFromMonth.Name = "lblFromMonth"
        Me.lblFromMonth.Size = New System.Drawing.Size(24, 24)
        Me.lblFromMonth.TabIndex = 116
        Me.lblFromMonth.Text = "月"
        '
        'lblToDenpyoMonth
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblToDenpyoMonth.Appearance = Appearance4
        Me.lblToDenpyoMonth.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToDenpyoMonth.Location = New System.Drawing.Point(824, 1)
        Me.lblToDenpyoMonth.Name = "lblToDenpyoMonth"
        Me.lblToDenpyoMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblToDenpyoMonth.TabIndex = 114
        '
        'lblToMonth
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblToMonth.Appearance = Appearance5
        Me.lblToMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToMonth.Location = New System.Drawing.Point(844, 1)
        Me.lblToMonth.Name = "lblToMonth"
        Me.lblToMonth.Size = New System.Drawing.Size(24, 24)
        Me.lblToMonth.TabIndex = 112
        Me.lblToMonth.Text = "月"
        '
        'lblFromToMonth
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblFromToMonth.Appearance = Appearance6
        Me.lblFromToMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromToMonth.Location = New System.Drawing.Point(800, 1)
        Me.lblFromToMonth.Name = "lblFromToMonth"
        Me.lblFromToMonth.Size = New System.Drawing.Size(24, 24)
        Me.lblFromToMonth.TabIndex = 113
        Me.lblFromToMonth.Text = "～"
        '
        'lblBumonName
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblBumonName.Appearance = Appearance7
        Me.lblBumonName.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBumonName.Location = New System.Drawing.Point(546, 1)
        Me.lblBumonName.Name = "lblBumonName"
        Me.lblBumonName.Size = New System.Drawing.Size(144, 24)
        Me.lblBumonName.TabIndex = 110
        '
        'lblBumonCode
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblBumonCode.Appearance = Appearance8
        Me.lblBumonCode.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBumonCode.Location = New System.Drawing.Point(512, 1)
        Me.lblBumonCode.Name = "lblBumonCode"
        Me.lblBumonCode.Size = New System.Drawing.Size(30, 24)
        Me.lblBumonCode.TabIndex = 109
        '
        'lblHyphen
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblHyphen.Appearance = Appearance9
        Me.lblHyphen.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHyphen.Location = New System.Drawing.Point(108, 1)
        Me.lblHyphen.Name = "lblHyphen"
        Me.lblHyphen.Size = New System.Drawing.Size(17, 24)
        Me.lblHyphen.TabIndex = 107
        Me.lblHyphen.Text = "-"
        '
        'lblKamokuHyojiName
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKamokuHyojiName.Appearance = Appearance10
        Me.lblKamokuHyojiName.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamokuHyojiName.Location = New System.Drawing.Point(162, 1)
        Me.lblKamokuHyojiName.Name = "lblKamokuHyojiName"
        Me.lblKamokuHyojiName.Size = New System.Drawing.Size(120, 24)
        Me.lblKamokuHyojiName.TabIndex = 105
        '
        'lblHojoCode
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblHojoCode.Appearance = Appearance11
        Me.lblHojoCode.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblHojoCode.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojoCode.Location = New System.Drawing.Point(124, 1)
        Me.lblHojoCode.Name = "lblHojoCode"
        Me.lblHojoCode.Size = New System.Drawing.Size(30, 24)
        Me.lblHojoCode.TabIndex = 104
        '
        'lblKamokuCode
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKamokuCode.Appearance = Appearance12
        Me.lblKamokuCode.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamokuCode.Location = New System.Drawing.Point(74, 1)
        Me.lblKamokuCode.Name = "lblKamokuCode"
        Me.lblKamokuCode.Size = New System.Drawing.Size(34, 24)
        Me.lblKamokuCode.TabIndex = 103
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
        Me.ZaiFw2ShoriSettei1.Location = New System.Drawing.Point(888, 1)
        Me.ZaiFw2ShoriSettei1.Name = "ZaiFw2ShoriSettei1"
        Me.ZaiFw2ShoriSettei1.Size = New System.Drawing.Size(128, 24)
        Me.ZaiFw2ShoriSettei1.TabIndex = 117
        Me.ZaiFw2ShoriSettei1.TabStop = False
        '
        'pnlFilter
        '
        Me.pnlFilter.AlwaysFilter = "IsFilterEdit=True"
        Me.pnlFilter.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlFilter.BumonProjectShiyoKbn = False
        Me.pnlFilter.Controls.Add(Me.uclFilter01)
        Me.pnlFilter.Controls.Add(Me.uclFilter02)
        Me.pnlFilter.Controls.Add(Me.uclFilter03)
        Me.pnlFilter.Controls.Add(Me.lblFilterJi)
        Me.pnlFilter.Controls.Add(Me.uclFilter04)
        Me.pnlFilter.Controls.Add(Me.uclFilter05)
        Me.pnlFilter.Controls.Add(Me.uclFilter06)
        Me.pnlFilter.Controls.Add(Me.uclFilter07)
        Me.pnlFilter.Controls.Add(Me.uclFilter08)
        Me.pnlFilter.Controls.Add(Me.uclFilter09)
        Me.pnlFilter.Controls.Add(Me.lblFilterAite)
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
        Me.pnlFilter.Controls.Add(Me.uclFilter21)
        Me.pnlFilter.Controls.Add(Me.btnFilterClear)
        Me.pnlFilter.Data = Nothing
        Me.pnlFilter.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.pnlFilter.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlFilter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pnlFilter.Location = New System.Drawing.Point(4, 42)
        Me.pnlFilter.MyFlowLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlFilter.MyFlowLayoutPanel.Location = New System.Drawing.Point(3, 3)
        Me.pnlFilter.MyFlowLayoutPanel.Name = "pnlCommonFillterPanel"
        Me.pnlFilter.MyFlowLayoutPanel.Size = New System.Drawing.Size(63, 0)
        Me.pnlFilter.MyFlowLayoutPanel.TabIndex = 0
        Me.pnlFilter.Name = "pnlFilter"
        Me.pnlFilter.PremiseFilter = "Syubetsu=10"
        Me.pnlFilter.ShohizeiEnabled = True
        Me.pnlFilter.Size = New System.Drawing.Size(1012, 41)
        Me.pnlFilter.TabIndex = 120
        '
        'uclFilter01
        '
        Me.uclFilter01.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter01.Data = Nothing
        Me.uclFilter01.DisplayCodeColumnName = Nothing
        Me.uclFilter01.DisplayColumnName = "DenpyoNumber"
        Me.uclFilter01.DisplayValueFormat = ",5:#0"
        Me.uclFilter01.FilterName = "伝票番号"
        Me.uclFilter01.Filtter = "Syubetsu=10"
        Me.uclFilter01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter01.HojoCodeColumnName = Nothing
        Me.uclFilter01.HojoNameColumnName = Nothing
        Me.uclFilter01.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter01.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter01.Location = New System.Drawing.Point(3, 6)
        Me.uclFilter01.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.uclFilter01.Name = "uclFilter01"
        Me.uclFilter01.Result = ""
        Me.uclFilter01.Size = New System.Drawing.Size(63, 23)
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
        Me.uclFilter02.Filtter = "Syubetsu=10"
        Me.uclFilter02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter02.HojoCodeColumnName = Nothing
        Me.uclFilter02.HojoNameColumnName = Nothing
        Me.uclFilter02.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter02.IsDateOfShiwake = True
        Me.uclFilter02.KessanKbnColumnName = "KessanKbn"
        Me.uclFilter02.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter02.Location = New System.Drawing.Point(72, 5)
        Me.uclFilter02.Margin = New System.Windows.Forms.Padding(3, 5, 3, 2)
        Me.uclFilter02.Name = "uclFilter02"
        Me.uclFilter02.Result = ""
        Me.uclFilter02.Size = New System.Drawing.Size(63, 23)
        Me.uclFilter02.Sorter = "Tsukisuu,DenpyoDate"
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
        Me.uclFilter03.Filtter = "Syubetsu=10"
        Me.uclFilter03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter03.HojoCodeColumnName = Nothing
        Me.uclFilter03.HojoNameColumnName = Nothing
        Me.uclFilter03.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter03.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter03.Location = New System.Drawing.Point(72, 23)
        Me.uclFilter03.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.uclFilter03.Name = "uclFilter03"
        Me.uclFilter03.Result = ""
        Me.uclFilter03.Size = New System.Drawing.Size(63, 23)
        Me.uclFilter03.Sorter = "NaibuTorihikiKbn"
        Me.uclFilter03.TabIndex = 121
        Me.uclFilter03.Text = "内部"
        Me.uclFilter03.UsageControlBumonProject = False
        Me.uclFilter03.UsageControlShohizei = False
        Me.uclFilter03.ValueColumnName = "NaibuTorihikiKbn"
        '
        'lblFilterJi
        '
        Appearance13.BackColor = System.Drawing.Color.YellowGreen
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblFilterJi.Appearance = Appearance13
        Me.lblFilterJi.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFilterJi.Location = New System.Drawing.Point(146, 5)
        Me.lblFilterJi.Margin = New System.Windows.Forms.Padding(8, 5, 1, 3)
        Me.lblFilterJi.Name = "lblFilterJi"
        Me.lblFilterJi.Size = New System.Drawing.Size(20, 33)
        Me.lblFilterJi.TabIndex = 132
        Me.lblFilterJi.Text = "自"
        '
        'uclFilter04
        '
        Me.uclFilter04.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter04.Data = Nothing
        Me.uclFilter04.DisplayCodeColumnName = "JiKamokuCodeChar"
        Me.uclFilter04.DisplayColumnName = "JiHyojiName"
        Me.uclFilter04.FilterName = "自科目 勘定科目・補助科目"
        Me.uclFilter04.Filtter = "Syubetsu=10"
        Me.uclFilter04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter04.HojoCodeColumnName = "JiHojoCode"
        Me.uclFilter04.HojoNameColumnName = "JiHojoHyojiName"
        Me.uclFilter04.HojoShiyoKbnColumnName = "JiHojoShiyoKbn"
        Me.uclFilter04.IsKamoku = True
        Me.uclFilter04.IsNameJoin = True
        Me.uclFilter04.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter04.Location = New System.Drawing.Point(170, 5)
        Me.uclFilter04.Margin = New System.Windows.Forms.Padding(3, 5, 3, 2)
        Me.uclFilter04.Name = "uclFilter04"
        Me.uclFilter04.Result = ""
        Me.uclFilter04.Size = New System.Drawing.Size(63, 23)
        Me.uclFilter04.Sorter = "JiKamokuHojoCode"
        Me.uclFilter04.TabIndex = 118
        Me.uclFilter04.Text = "科目"
        Me.uclFilter04.UsageControlBumonProject = False
        Me.uclFilter04.UsageControlShohizei = False
        Me.uclFilter04.ValueColumnName = "JiKamokuHojoCode"
        '
        'uclFilter05
        '
        Me.uclFilter05.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter05.Data = Nothing
        Me.uclFilter05.DisplayCodeColumnName = "JiBumonCode"
        Me.uclFilter05.DisplayColumnName = "JiBumonName"
        Me.uclFilter05.FilterName = "自科目 部門"
        Me.uclFilter05.Filtter = "Syubetsu=10 AND JiBumonProjectKbn=True"
        Me.uclFilter05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter05.HojoCodeColumnName = Nothing
        Me.uclFilter05.HojoNameColumnName = Nothing
        Me.uclFilter05.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter05.IsNameJoin = True
        Me.uclFilter05.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter05.Location = New System.Drawing.Point(170, 23)
        Me.uclFilter05.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.uclFilter05.Name = "uclFilter05"
        Me.uclFilter05.Result = ""
        Me.uclFilter05.Size = New System.Drawing.Size(63, 23)
        Me.uclFilter05.Sorter = "JiBumonCode"
        Me.uclFilter05.TabIndex = 119
        Me.uclFilter05.Text = "部門"
        Me.uclFilter05.UsageControlBumonProject = True
        Me.uclFilter05.UsageControlShohizei = False
        Me.uclFilter05.ValueColumnName = "JiBumonCode"
        '
        'uclFilter06
        '
        Me.uclFilter06.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter06.Data = Nothing
        Me.uclFilter06.DisplayCodeColumnName = "JiInputKbn"
        Me.uclFilter06.DisplayColumnName = "JiInputKbnName"
        Me.uclFilter06.FilterName = "自科目 入力区分"
        Me.uclFilter06.Filtter = "Syubetsu=10"
        Me.uclFilter06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter06.HojoCodeColumnName = Nothing
        Me.uclFilter06.HojoNameColumnName = Nothing
        Me.uclFilter06.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter06.IsNameJoin = True
        Me.uclFilter06.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter06.Location = New System.Drawing.Point(239, 5)
        Me.uclFilter06.Margin = New System.Windows.Forms.Padding(3, 5, 3, 2)
        Me.uclFilter06.Name = "uclFilter06"
        Me.uclFilter06.Result = ""
        Me.uclFilter06.Size = New System.Drawing.Size(63, 23)
        Me.uclFilter06.Sorter = "JiInputKbn"
        Me.uclFilter06.TabIndex = 123
        Me.uclFilter06.Text = "入力"
        Me.uclFilter06.UsageControlBumonProject = False
        Me.uclFilter06.UsageControlShohizei = True
        Me.uclFilter06.ValueColumnName = "JiInputKbn"
        '
        'uclFilter07
        '
        Me.uclFilter07.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter07.Data = Nothing
        Me.uclFilter07.DisplayCodeColumnName = "JiZeiritsuKbn"
        Me.uclFilter07.DisplayColumnName = "JiZeiritsuKbnName"
        Me.uclFilter07.FilterName = "自科目 税率区分"
        Me.uclFilter07.Filtter = "Syubetsu=10"
        Me.uclFilter07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter07.HojoCodeColumnName = Nothing
        Me.uclFilter07.HojoNameColumnName = Nothing
        Me.uclFilter07.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter07.IsNameJoin = True
        Me.uclFilter07.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter07.Location = New System.Drawing.Point(239, 23)
        Me.uclFilter07.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.uclFilter07.Name = "uclFilter07"
        Me.uclFilter07.Result = ""
        Me.uclFilter07.Size = New System.Drawing.Size(63, 23)
        Me.uclFilter07.Sorter = "JiZeiritsuKbn"
        Me.uclFilter07.TabIndex = 124
        Me.uclFilter07.Text = "税率"
        Me.uclFilter07.UsageControlBumonProject = False
        Me.uclFilter07.UsageControlShohizei = True
        Me.uclFilter07.ValueColumnName = "JiZeiritsuKbn"
        '
        'uclFilter08
        '
        Me.uclFilter08.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter08.Data = Nothing
        Me.uclFilter08.DisplayCodeColumnName = "JiKazeiKbn"
        Me.uclFilter08.DisplayColumnName = "JiKazeiKbnName2"
        Me.uclFilter08.FilterName = "自科目 課税区分"
        Me.uclFilter08.Filtter = "Syubetsu=10"
        Me.uclFilter08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter08.HojoCodeColumnName = Nothing
        Me.uclFilter08.HojoNameColumnName = Nothing
        Me.uclFilter08.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter08.IsNameJoin = True
        Me.uclFilter08.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter08.Location = New System.Drawing.Point(308, 5)
        Me.uclFilter08.Margin = New System.Windows.Forms.Padding(3, 5, 3, 2)
        Me.uclFilter08.Name = "uclFilter08"
        Me.uclFilter08.Result = ""
        Me.uclFilter08.Size = New System.Drawing.Size(63, 23)
        Me.uclFilter08.Sorter = "JiKazeiKbn"
        Me.uclFilter08.TabIndex = 125
        Me.uclFilter08.Text = "課税"
        Me.uclFilter08.UsageControlBumonProject = False
        Me.uclFilter08.UsageControlShohizei = True
        Me.uclFilter08.ValueColumnName = "JiKazeiKbn"
        '
        'uclFilter09
        '
        Me.uclFilter09.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter09.Data = Nothing
        Me.uclFilter09.DisplayCodeColumnName = "JiSeikyuKbnCode"
        Me.uclFilter09.DisplayColumnName = "JiSeikyuKbnName"
        Me.uclFilter09.FilterName = "自科目 請求区分"
        Me.uclFilter09.Filtter = "Syubetsu=10"
        Me.uclFilter09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter09.HojoCodeColumnName = Nothing
        Me.uclFilter09.HojoNameColumnName = Nothing
        Me.uclFilter09.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter09.IsNameJoin = True
        Me.uclFilter09.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter09.Location = New System.Drawing.Point(308, 23)
        Me.uclFilter09.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.uclFilter09.Name = "uclFilter09"
        Me.uclFilter09.Result = ""
        Me.uclFilter09.Size = New System.Drawing.Size(63, 23)
        Me.uclFilter09.Sorter = "JiSeikyuKbn"
        Me.uclFilter09.TabIndex = 126
        Me.uclFilter09.Text = "請求"
        Me.uclFilter09.UsageControlBumonProject = False
        Me.uclFilter09.UsageControlShohizei = True
        Me.uclFilter09.ValueColumnName = "JiSeikyuSearch"
        '
        'lblFilterAite
        '
        Appearance14.BackColor = System.Drawing.Color.YellowGreen
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblFilterAite.Appearance = Appearance14
        Me.lblFilterAite.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFilterAite.Location = New System.Drawing.Point(382, 5)
        Me.lblFilterAite.Margin = New System.Windows.Forms.Padding(8, 5, 1, 3)
        Me.lblFilterAite.Name = "lblFilterAite"
        Me.lblFilterAite.Size = New System.Drawing.Size(20, 33)
        Me.lblFilterAite.TabIndex = 133
        Me.lblFilterAite.Text = "相手"
        '
        'uclFilter10
        '
        Me.uclFilter10.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter10.Data = Nothing
        Me.uclFilter10.DisplayCodeColumnName = "AiteKamokuCodeChar"
        Me.uclFilter10.DisplayColumnName = "AiteHyojiName"
        Me.uclFilter10.FilterName = "相手科目 勘定科目・補助科目"
        Me.uclFilter10.Filtter = "Syubetsu=10"
        Me.uclFilter10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter10.HojoCodeColumnName = "AiteHojoCode"
        Me.uclFilter10.HojoNameColumnName = "AiteHojoHyojiName"
        Me.uclFilter10.HojoShiyoKbnColumnName = "AiteHojoShiyoKbn"
        Me.uclFilter10.IsKamoku = True
        Me.uclFilter10.IsNameJoin = True
        Me.uclFilter10.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter10.Location = New System.Drawing.Point(406, 5)
        Me.uclFilter10.Margin = New System.Windows.Forms.Padding(3, 5, 3, 2)
        Me.uclFilter10.Name = "uclFilter10"
        Me.uclFilter10.Result = ""
        Me.uclFilter10.Size = New System.Drawing.Size(63, 23)
        Me.uclFilter10.Sorter = "AiteKamokuHojoCode"
        Me.uclFilter10.TabIndex = 134
        Me.uclFilter10.Text = "科目"
        Me.uclFilter10.UsageControlBumonProject = False
        Me.uclFilter10.UsageControlShohizei = False
        Me.uclFilter10.ValueColumnName = "AiteKamokuHojoCode"
        '
        'uclFilter11
        '
        Me.uclFilter11.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter11.Data = Nothing
        Me.uclFilter11.DisplayCodeColumnName = "AiteBumonCode"
        Me.uclFilter11.DisplayColumnName = "AiteBumonName"
        Me.uclFilter11.FilterName = "相手科目 部門"
        Me.uclFilter11.Filtter = "Syubetsu=10 AND AiteBumonProjectKbn=True"
        Me.uclFilter11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter11.HojoCodeColumnName = Nothing
        Me.uclFilter11.HojoNameColumnName = Nothing
        Me.uclFilter11.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter11.IsNameJoin = True
        Me.uclFilter11.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter11.Location = New System.Drawing.Point(406, 23)
        Me.uclFilter11.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.uclFilter11.Name = "uclFilter11"
        Me.uclFilter11.Result = ""
        Me.uclFilter11.Size = New System.Drawing.Size(63, 23)
        Me.uclFilter11.Sorter = "AiteBumonCode"
        Me.uclFilter11.TabIndex = 135
        Me.uclFilter11.Text = "部門"
        Me.uclFilter11.UsageControlBumonProject = True
        Me.uclFilter11.UsageControlShohizei = False
        Me.uclFilter11.ValueColumnName = "AiteBumonCode"
        '
        'uclFilter12
        '
        Me.uclFilter12.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter12.Data = Nothing
        Me.uclFilter12.DisplayCodeColumnName = "AiteInputKbn"
        Me.uclFilter12.DisplayColumnName = "AiteInputKbnName"
        Me.uclFilter12.FilterName = "相手科目 入力区分"
        Me.uclFilter12.Filtter = "Syubetsu=10"
        Me.uclFilter12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter12.HojoCodeColumnName = Nothing
        Me.uclFilter12.HojoNameColumnName = Nothing
        Me.uclFilter12.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter12.IsNameJoin = True
        Me.uclFilter12.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter12.Location = New System.Drawing.Point(475, 5)
        Me.uclFilter12.Margin = New System.Windows.Forms.Padding(3, 5, 3, 2)
        Me.uclFilter12.Name = "uclFilter12"
        Me.uclFilter12.Result = ""
        Me.uclFilter12.Size = New System.Drawing.Size(63, 23)
        Me.uclFilter12.Sorter = "AiteInputKbn"
        Me.uclFilter12.TabIndex = 136
        Me.uclFilter12.Text = "入力"
        Me.uclFilter12.UsageControlBumonProject = False
        Me.uclFilter12.UsageControlShohizei = True
        Me.uclFilter12.ValueColumnName = "AiteInputKbn"
        '
        'uclFilter13
        '
        Me.uclFilter13.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter13.Data = Nothing
        Me.uclFilter13.DisplayCodeColumnName = "AiteZeiritsuKbn"
        Me.uclFilter13.DisplayColumnName = "AiteZeiritsuKbnName"
        Me.uclFilter13.FilterName = "相手科目 税率区分"
        Me.uclFilter13.Filtter = "Syubetsu=10"
        Me.uclFilter13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter13.HojoCodeColumnName = Nothing
        Me.uclFilter13.HojoNameColumnName = Nothing
        Me.uclFilter13.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter13.IsNameJoin = True
        Me.uclFilter13.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter13.Location = New System.Drawing.Point(475, 23)
        Me.uclFilter13.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.uclFilter13.Name = "uclFilter13"
        Me.uclFilter13.Result = ""
        Me.uclFilter13.Size = New System.Drawing.Size(63, 23)
        Me.uclFilter13.Sorter = "AiteZeiritsuKbn"
        Me.uclFilter13.TabIndex = 137
        Me.uclFilter13.Text = "税率"
        Me.uclFilter13.UsageControlBumonProject = False
        Me.uclFilter13.UsageControlShohizei = True
        Me.uclFilter13.ValueColumnName = "AiteZeiritsuKbn"
        '
        'uclFilter14
        '
        Me.uclFilter14.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter14.Data = Nothing
        Me.uclFilter14.DisplayCodeColumnName = "AiteKazeiKbn"
        Me.uclFilter14.DisplayColumnName = "AiteKazeiKbnName2"
        Me.uclFilter14.FilterName = "相手科目 課税区分"
        Me.uclFilter14.Filtter = "Syubetsu=10"
        Me.uclFilter14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter14.HojoCodeColumnName = Nothing
        Me.uclFilter14.HojoNameColumnName = Nothing
        Me.uclFilter14.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter14.IsNameJoin = True
        Me.uclFilter14.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter14.Location = New System.Drawing.Point(544, 5)
        Me.uclFilter14.Margin = New System.Windows.Forms.Padding(3, 5, 3, 2)
        Me.uclFilter14.Name = "uclFilter14"
        Me.uclFilter14.Result = ""
        Me.uclFilter14.Size = New System.Drawing.Size(63, 23)
        Me.uclFilter14.Sorter = "AiteKazeiKbn"
        Me.uclFilter14.TabIndex = 138
        Me.uclFilter14.Text = "課税"
        Me.uclFilter14.UsageControlBumonProject = False
        Me.uclFilter14.UsageControlShohizei = True
        Me.uclFilter14.ValueColumnName = "AiteKazeiKbn"
        '
        'uclFilter15
        '
        Me.uclFilter15.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter15.Data = Nothing
        Me.uclFilter15.DisplayCodeColumnName = "AiteSeikyuKbnCode"
        Me.uclFilter15.DisplayColumnName = "AiteSeikyuKbnName"
        Me.uclFilter15.FilterName = "相手科目 請求区分"
        Me.uclFilter15.Filtter = "Syubetsu=10"
        Me.uclFilter15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter15.HojoCodeColumnName = Nothing
        Me.uclFilter15.HojoNameColumnName = Nothing
        Me.uclFilter15.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter15.IsNameJoin = True
        Me.uclFilter15.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter15.Location = New System.Drawing.Point(544, 23)
        Me.uclFilter15.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.uclFilter15.Name = "uclFilter15"
        Me.uclFilter15.Result = ""
        Me.uclFilter15.Size = New System.Drawing.Size(63, 23)
        Me.uclFilter15.Sorter = "AiteSeikyuKbn"
        Me.uclFilter15.TabIndex = 139
        Me.uclFilter15.Text = "請求"
        Me.uclFilter15.UsageControlBumonProject = False
        Me.uclFilter15.UsageControlShohizei = True
        Me.uclFilter15.ValueColumnName = "AiteSeikyuSearch"
        '
        'uclFilter16
        '
        Me.uclFilter16.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter16.Data = Nothing
        Me.uclFilter16.DisplayCodeColumnName = "MotoKariKingaku"
        Me.uclFilter16.DisplayColumnName = "MotoKariKingaku"
        Me.uclFilter16.DisplayValueFormat = ",17:#,0"
        Me.uclFilter16.FilterName = "借方金額"
        Me.uclFilter16.Filtter = "Syubetsu=10 AND MotoKariKingaku IS NOT NULL"
        Me.uclFilter16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter16.HojoCodeColumnName = Nothing
        Me.uclFilter16.HojoNameColumnName = Nothing
        Me.uclFilter16.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter16.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter16.Location = New System.Drawing.Point(620, 5)
        Me.uclFilter16.Margin = New System.Windows.Forms.Padding(9, 5, 3, 3)
        Me.uclFilter16.Name = "uclFilter16"
        Me.uclFilter16.Result = ""
        Me.uclFilter16.Size = New System.Drawing.Size(75, 23)
        Me.uclFilter16.Sorter = "MotoKariKingaku"
        Me.uclFilter16.TabIndex = 127
        Me.uclFilter16.Text = "借金額"
        Me.uclFilter16.UsageControlBumonProject = False
        Me.uclFilter16.UsageControlShohizei = False
        Me.uclFilter16.UseSingleValueSerch = True
        Me.uclFilter16.ValueColumnName = "MotoKariKingaku"
        '
        'uclFilter17
        '
        Me.uclFilter17.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter17.Data = Nothing
        Me.uclFilter17.DisplayCodeColumnName = "MotoKashiKingaku"
        Me.uclFilter17.DisplayColumnName = "MotoKashiKingaku"
        Me.uclFilter17.DisplayValueFormat = ",17:#,0"
        Me.uclFilter17.FilterName = "貸方金額"
        Me.uclFilter17.Filtter = "Syubetsu=10 AND MotoKashiKingaku  IS NOT NULL"
        Me.uclFilter17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter17.HojoCodeColumnName = Nothing
        Me.uclFilter17.HojoNameColumnName = Nothing
        Me.uclFilter17.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter17.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter17.Location = New System.Drawing.Point(701, 5)
        Me.uclFilter17.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.uclFilter17.Name = "uclFilter17"
        Me.uclFilter17.Result = ""
        Me.uclFilter17.Size = New System.Drawing.Size(75, 23)
        Me.uclFilter17.Sorter = "MotoKashiKingaku"
        Me.uclFilter17.TabIndex = 128
        Me.uclFilter17.Text = "貸金額"
        Me.uclFilter17.UsageControlBumonProject = False
        Me.uclFilter17.UsageControlShohizei = False
        Me.uclFilter17.UseSingleValueSerch = True
        Me.uclFilter17.ValueColumnName = "MotoKashiKingaku"
        '
        'uclFilter18
        '
        Me.uclFilter18.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter18.Data = Nothing
        Me.uclFilter18.DisplayCodeColumnName = "Tekiyo"
        Me.uclFilter18.DisplayColumnName = "Tekiyo"
        Me.uclFilter18.FilterName = "摘要"
        Me.uclFilter18.Filtter = "Syubetsu=10"
        Me.uclFilter18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter18.HojoCodeColumnName = Nothing
        Me.uclFilter18.HojoNameColumnName = Nothing
        Me.uclFilter18.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter18.IsNullOrEmptyOrSpaceReplaceShow = True
        Me.uclFilter18.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter18.Location = New System.Drawing.Point(782, 5)
        Me.uclFilter18.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.uclFilter18.Name = "uclFilter18"
        Me.uclFilter18.Result = ""
        Me.uclFilter18.Size = New System.Drawing.Size(66, 23)
        Me.uclFilter18.Sorter = "Tekiyo"
        Me.uclFilter18.TabIndex = 130
        Me.uclFilter18.Text = "摘要"
        Me.uclFilter18.UsageControlBumonProject = False
        Me.uclFilter18.UsageControlShohizei = False
        Me.uclFilter18.UsePartialSearch = True
        Me.uclFilter18.ValueColumnName = "Tekiyo"
        '
        'uclFilter19
        '
        Me.uclFilter19.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter19.Data = Nothing
        Me.uclFilter19.DisplayCodeColumnName = Nothing
        Me.uclFilter19.DisplayColumnName = "TokureiName"
        Me.uclFilter19.FilterName = "帳簿のみ保存の特例"
        Me.uclFilter19.Filtter = "Syubetsu=10 "
        Me.uclFilter19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter19.HojoCodeColumnName = Nothing
        Me.uclFilter19.HojoNameColumnName = Nothing
        Me.uclFilter19.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter19.IsNullOrEmptyOrSpaceReplaceShow = True
        Me.uclFilter19.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter19.Location = New System.Drawing.Point(782, 24)
        Me.uclFilter19.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.uclFilter19.Name = "uclFilter19"
        Me.uclFilter19.Result = ""
        Me.uclFilter19.Size = New System.Drawing.Size(66, 23)
        Me.uclFilter19.Sorter = "TokureiName"
        Me.uclFilter19.TabIndex = 140
        Me.uclFilter19.Text = "特例"
        Me.uclFilter19.UsageControlBumonProject = False
        Me.uclFilter19.UsageControlShohizei = True
        Me.uclFilter19.ValueColumnName = "TokureiName"
        '
        'uclFilter20
        '
        Me.uclFilter20.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter20.Data = Nothing
        Me.uclFilter20.DisplayCodeColumnName = Nothing
        Me.uclFilter20.DisplayColumnName = "FusenColorKbnName"
        Me.uclFilter20.FilterName = "付箋紙"
        Me.uclFilter20.Filtter = "Syubetsu=10 "
        Me.uclFilter20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter20.HojoCodeColumnName = Nothing
        Me.uclFilter20.HojoNameColumnName = Nothing
        Me.uclFilter20.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter20.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter20.Location = New System.Drawing.Point(854, 5)
        Me.uclFilter20.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.uclFilter20.Name = "uclFilter20"
        Me.uclFilter20.Result = ""
        Me.uclFilter20.Size = New System.Drawing.Size(66, 23)
        Me.uclFilter20.Sorter = "FusenColorKbn"
        Me.uclFilter20.TabIndex = 141
        Me.uclFilter20.Text = "付箋"
        Me.uclFilter20.UsageControlBumonProject = False
        Me.uclFilter20.UsageControlShohizei = False
        Me.uclFilter20.ValueColumnName = "FusenColorKbn"
        '
        'uclFilter21
        '
        Me.uclFilter21.BackColor = System.Drawing.SystemColors.Window
        Me.uclFilter21.Data = Nothing
        Me.uclFilter21.DisplayCodeColumnName = Nothing
        Me.uclFilter21.DisplayColumnName = "KakuninMarkName"
        Me.uclFilter21.FilterName = "確認マーク"
        Me.uclFilter21.Filtter = "Syubetsu=10 "
        Me.uclFilter21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uclFilter21.HojoCodeColumnName = Nothing
        Me.uclFilter21.HojoNameColumnName = Nothing
        Me.uclFilter21.HojoShiyoKbnColumnName = Nothing
        Me.uclFilter21.LabelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFilter21.Location = New System.Drawing.Point(854, 24)
        Me.uclFilter21.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.uclFilter21.Name = "uclFilter21"
        Me.uclFilter21.Result = ""
        Me.uclFilter21.Size = New System.Drawing.Size(66, 23)
        Me.uclFilter21.Sorter = "KakuninMarkNaibuID"
        Me.uclFilter21.TabIndex = 142
        Me.uclFilter21.Text = "画面表示"
        Me.uclFilter21.UsageControlBumonProject = False
        Me.uclFilter21.UsageControlShohizei = False
        Me.uclFilter21.ValueColumnName = "KakuninMarkNaibuID"
        '
        'btnFilterClear
        '
        Me.btnFilterClear.AcceptsFocus = False
        Me.btnFilterClear.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnFilterClear.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnFilterClear.Location = New System.Drawing.Point(933, 3)
        Me.btnFilterClear.Margin = New System.Windows.Forms.Padding(9, 3, 3, 3)
        Me.btnFilterClear.Name = "btnFilterClear"
        Me.btnFilterClear.Size = New System.Drawing.Size(75, 36)
        Me.btnFilterClear.TabIndex = 147
        Me.btnFilterClear.TabStop = False
        Me.btnFilterClear.Text = "すべての" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "絞込解除"
        Me.btnFilterClear.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'uclDenpyoDate
        '
        Me.uclDenpyoDate.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclDenpyoDate.Location = New System.Drawing.Point(692, 1)
        Me.uclDenpyoDate.Name = "uclDenpyoDate"
        Me.uclDenpyoDate.Size = New System.Drawing.Size(60, 24)
        Me.uclDenpyoDate.TabIndex = 111
        Me.uclDenpyoDate.TabStop = False
        Me.uclDenpyoDate.Text = "表示月"
        '
        'uclBumon
        '
        Me.uclBumon.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBumon.Location = New System.Drawing.Point(454, 1)
        Me.uclBumon.Name = "uclBumon"
        Me.uclBumon.Size = New System.Drawing.Size(48, 24)
        Me.uclBumon.TabIndex = 108
        Me.uclBumon.TabStop = False
        Me.uclBumon.Text = "部門"
        '
        'btnFilter
        '
        Me.btnFilter.AcceptsFocus = False
        Me.btnFilter.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnFilter.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnFilter.Location = New System.Drawing.Point(2, 23)
        Me.btnFilter.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.btnFilter.Name = "btnFilter"
        Me.btnFilter.Size = New System.Drawing.Size(75, 22)
        Me.btnFilter.TabIndex = 147
        Me.btnFilter.TabStop = False
        Me.btnFilter.Text = "▲絞込指示"
        Me.btnFilter.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'frmZaiSwMotochoInput
        '
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Name = "frmZaiSwMotochoInput"
        Me.Text = "元帳訂正画面"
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
        CType(Me.dgdMotochoList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFilter.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
