Partial Class frmZaiSwSuitochoInput
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwShiwakeInputBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim appearance85 As Infragistics.Win.Appearance
        Dim appearance87 As Infragistics.Win.Appearance
        Dim appearance89 As Infragistics.Win.Appearance
        Dim appearance92 As Infragistics.Win.Appearance
        Dim appearance93 As Infragistics.Win.Appearance
        Dim appearance95 As Infragistics.Win.Appearance
        Dim appearance98 As Infragistics.Win.Appearance
        Dim appearance143 As Infragistics.Win.Appearance
        Dim appearance145 As Infragistics.Win.Appearance
        Dim appearance147 As Infragistics.Win.Appearance
        Dim appearance149 As Infragistics.Win.Appearance
        Dim appearance151 As Infragistics.Win.Appearance
        Dim appearance153 As Infragistics.Win.Appearance
        Dim appearance155 As Infragistics.Win.Appearance
        Dim appearance157 As Infragistics.Win.Appearance
        Dim appearance159 As Infragistics.Win.Appearance
        Dim appearance161 As Infragistics.Win.Appearance
        Dim appearance163 As Infragistics.Win.Appearance
        Dim appearance165 As Infragistics.Win.Appearance
        Dim appearance171 As Infragistics.Win.Appearance
        Dim appearance173 As Infragistics.Win.Appearance
        Dim appearance175 As Infragistics.Win.Appearance
        Dim appearance167 As Infragistics.Win.Appearance
        Dim appearance169 As Infragistics.Win.Appearance
        Dim appearance172 As Infragistics.Win.Appearance
        Dim appearance1 As Infragistics.Win.Appearance
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSwSuitochoInput))
        appearance85 = New Infragistics.Win.Appearance
        appearance87 = New Infragistics.Win.Appearance
        appearance89 = New Infragistics.Win.Appearance
        appearance92 = New Infragistics.Win.Appearance
        appearance93 = New Infragistics.Win.Appearance
        appearance95 = New Infragistics.Win.Appearance
        appearance98 = New Infragistics.Win.Appearance
        appearance143 = New Infragistics.Win.Appearance
        appearance145 = New Infragistics.Win.Appearance
        appearance147 = New Infragistics.Win.Appearance
        appearance149 = New Infragistics.Win.Appearance
        appearance151 = New Infragistics.Win.Appearance
        appearance153 = New Infragistics.Win.Appearance
        appearance155 = New Infragistics.Win.Appearance
        appearance157 = New Infragistics.Win.Appearance
        appearance159 = New Infragistics.Win.Appearance
        appearance161 = New Infragistics.Win.Appearance
        appearance163 = New Infragistics.Win.Appearance
        appearance165 = New Infragistics.Win.Appearance
        appearance171 = New Infragistics.Win.Appearance
        appearance173 = New Infragistics.Win.Appearance
        appearance175 = New Infragistics.Win.Appearance
        appearance167 = New Infragistics.Win.Appearance
        appearance169 = New Infragistics.Win.Appearance
        appearance172 = New Infragistics.Win.Appearance
        appearance1 = New Infragistics.Win.Appearance
        Me.uclShoriSettei = New Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ShoriSettei
        Me.dgdShiwakeDenpyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
        Me.uclKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwKamokuIDTextEditor
        Me.txtKamokuHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblChobo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwHojoIDTextEditor
        Me.txtHojoHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.pnlInputArea = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblGenzaiZandaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblShohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclKakuninMark = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKakuninMarkComboEditor
        Me.txtGenzaiZandaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.linShohizeigakuBottom = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtZeinukiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShukkingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtNyukingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShohizeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblAdditionalInfoInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblAdditionalInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShukkingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNyukingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKakuninMark = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFusen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKakuchoTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblAitekataSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblAitekataKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblAitekataZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblAitekataInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblAitekataBumon = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNaibuTorihikiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKessanKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.linAite = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblDenpyoDateDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKakuchoTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.linLockIcon = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.uclAitekataBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwBumonIDTextEditor
        Me.uclAitekataInputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwInputKbnTextEditor
        Me.uclAitekataKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwKazeiKbnTextEditor
        Me.uclAitekataSeikyuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwSeikyuKbnTextEditor
        Me.uclAitekataZeiritsuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwZeiRitsuKbnTextEditor
        Me.uclAitekataHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwHojoIDTextEditor
        Me.uclAitekataKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwKamokuIDTextEditor
        Me.chkNaibuTorihikiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.linKakuninMarkBottom = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linKakuninMarkTop = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linKakuninMarkRight = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linKakuninMarkLeft = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.uclFusen = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwClipNoteButton
        Me.lblAitekata = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtAitekataKamokuHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtDenpyoDateDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblDenpyoDateMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtDenpyoDateMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtAitekataHojoHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.linNaibuTorihikiKbnBox = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblDeleteKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtDeleteKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtKessanKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclTekiyo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwTekiyoTextEditor
        Me.txtShohizeigaku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwFreezableResultNumericEditor
        Me.vsbDenpyoIchiran = New Jalnorex.Ixvorio.Framework.UI.JalnorexScrollBar
        Me.lblChoboHaihun = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.linChobo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.uclBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwBumonIDTextEditor
        Me.linBox1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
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
        CType(Me.dgdShiwakeDenpyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamokuHyojiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojoHyojiName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInputArea.SuspendLayout()
        CType(Me.txtGenzaiZandaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeinukiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShukkingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNyukingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohizeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDenpyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKakuchoTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNaibuTorihikiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAitekataKamokuHyojiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDenpyoDateDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDenpyoDateMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAitekataHojoHyojiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDeleteKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohizeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vsbDenpyoIchiran, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.Location = New System.Drawing.Point(0, 21)
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = Me.F10KeyDispInput
        '
        'pnlBaseList
        '
        Me.pnlBaseList.Controls.Add(Me.vsbDenpyoIchiran)
        Me.pnlBaseList.Controls.Add(Me.dgdShiwakeDenpyo)
        Me.pnlBaseList.Location = New System.Drawing.Point(0, 246)
        Me.pnlBaseList.Size = New System.Drawing.Size(1014, 122)
        '
        'splBaseImplantGuide
        '
        Me.splBaseImplantGuide.Location = New System.Drawing.Point(0, 242)
        '
        'pnlBaseImplantGuide
        '
        Me.pnlBaseImplantGuide.Size = New System.Drawing.Size(1014, 242)
        '
        'pnlBaseUserArea
        '
        Me.pnlBaseUserArea.Controls.Add(Me.uclBumonCode)
        Me.pnlBaseUserArea.Controls.Add(Me.lblChoboHaihun)
        Me.pnlBaseUserArea.Controls.Add(Me.txtHojoHyojiName)
        Me.pnlBaseUserArea.Controls.Add(Me.uclHojoCode)
        Me.pnlBaseUserArea.Controls.Add(Me.txtKamokuHyojiName)
        Me.pnlBaseUserArea.Controls.Add(Me.uclKamokuCode)
        Me.pnlBaseUserArea.Controls.Add(Me.linChobo)
        Me.pnlBaseUserArea.Controls.Add(Me.lblChobo)
        Me.pnlBaseUserArea.TabIndex = 1
        '
        'pnlBaseGetsuji
        '
        Me.pnlBaseGetsuji.Controls.Add(Me.uclShoriSettei)
        Me.pnlBaseGetsuji.TabIndex = 0
        Me.pnlBaseGetsuji.Controls.SetChildIndex(Me.txtShiwakeMaisu, 0)
        Me.pnlBaseGetsuji.Controls.SetChildIndex(Me.uclShoriSettei, 0)
        Me.pnlBaseGetsuji.Controls.SetChildIndex(Me.GetsujiSelector1, 0)
        '
        'GetsujiSelector1
        '
        Me.GetsujiSelector1.Button01DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Default1
        Me.GetsujiSelector1.Button02DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Default1
        Me.GetsujiSelector1.Button03DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Default1
        Me.GetsujiSelector1.Button04DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Default1
        Me.GetsujiSelector1.Button05DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Default1
        Me.GetsujiSelector1.Button06DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Default1
        Me.GetsujiSelector1.Button07DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Default1
        Me.GetsujiSelector1.Button08DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Default1
        Me.GetsujiSelector1.Button09DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Default1
        Me.GetsujiSelector1.Button10DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Default1
        Me.GetsujiSelector1.Button11DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Default1
        Me.GetsujiSelector1.Button12DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Default1
        Me.GetsujiSelector1.Button13DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Default1
        Me.GetsujiSelector1.Button14DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Default1
        Me.GetsujiSelector1.Button15DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Default1
        Me.GetsujiSelector1.Button16DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Default1
        '
        'pnlBaseInput
        '
        Me.pnlBaseInput.Controls.Add(Me.pnlInputArea)
        Me.pnlBaseInput.TabIndex = 2
        Me.pnlBaseInput.Controls.SetChildIndex(Me.pnlInfo, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.pnlShiwakeStacker, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.pnlShiwakeJisho, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.pnlInputArea, 0)
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 22
        '
        'pnlImage
        '
        Me.pnlImage.Size = New System.Drawing.Size(45, 45)
        '
        'picImage
        '
        Me.picImage.Size = New System.Drawing.Size(39, 39)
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
        'uclShoriSettei
        '
        Me.uclShoriSettei.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.uclShoriSettei.Location = New System.Drawing.Point(885, 0)
        Me.uclShoriSettei.Name = "uclShoriSettei"
        Me.uclShoriSettei.Size = New System.Drawing.Size(128, 24)
        Me.uclShoriSettei.TabIndex = 131
        Me.uclShoriSettei.TabStop = False
        '
        'dgdShiwakeDenpyo
        '
        Me.dgdShiwakeDenpyo.AlterLineColor = True
        Me.dgdShiwakeDenpyo.AlternateMRowColor = True
        Me.dgdShiwakeDenpyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdShiwakeDenpyo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdShiwakeDenpyo.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.dgdShiwakeDenpyo.Data = CType(resources.GetObject("dgdShiwakeDenpyo.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdShiwakeDenpyo.EditType = GrapeCity.Win.ElTabelle.EditType.SingleClick
        Me.dgdShiwakeDenpyo.EvenBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.dgdShiwakeDenpyo.ExitOnArrows = True
        Me.dgdShiwakeDenpyo.GrayAreaColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.dgdShiwakeDenpyo.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.FdCaption
        Me.dgdShiwakeDenpyo.HighlightColor = System.Drawing.Color.Moccasin
        Me.dgdShiwakeDenpyo.KeepHighlighted = False
        Me.dgdShiwakeDenpyo.Location = New System.Drawing.Point(8, 0)
        Me.dgdShiwakeDenpyo.MRowColorPattern = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(250, Byte), Integer)), System.Drawing.Color.White}
        Me.dgdShiwakeDenpyo.Name = "dgdShiwakeDenpyo"
        Me.dgdShiwakeDenpyo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdShiwakeDenpyo.Size = New System.Drawing.Size(981, 125)
        Me.dgdShiwakeDenpyo.TabIndex = 1
        Me.dgdShiwakeDenpyo.TabStop = False
        Me.dgdShiwakeDenpyo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdShiwakeDenpyo.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Doublecombining
        '
        'uclKamokuCode
        '
        Me.uclKamokuCode.DispDataFilter = 1
        Me.uclKamokuCode.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKamokuCode.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKamokuCode.IsShowGuide = True
        Me.uclKamokuCode.Location = New System.Drawing.Point(340, 4)
        Me.uclKamokuCode.Modified = False
        Me.uclKamokuCode.Name = "uclKamokuCode"
        Me.uclKamokuCode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCode.TabIndex = 0
        Me.uclKamokuCode.TabStop = False
        '
        'txtKamokuHyojiName
        '
        Me.txtKamokuHyojiName.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKamokuHyojiName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtKamokuHyojiName.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtKamokuHyojiName.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKamokuHyojiName.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKamokuHyojiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKamokuHyojiName.Enabled = False
        Me.txtKamokuHyojiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamokuHyojiName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKamokuHyojiName.Location = New System.Drawing.Point(504, 4)
        Me.txtKamokuHyojiName.Name = "txtKamokuHyojiName"
        Me.txtKamokuHyojiName.ReadOnly = True
        Me.txtKamokuHyojiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtKamokuHyojiName.Size = New System.Drawing.Size(137, 20)
        Me.txtKamokuHyojiName.TabIndex = 1
        Me.txtKamokuHyojiName.TabStop = False
        Me.txtKamokuHyojiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblChobo
        '
        appearance85.ForeColor = System.Drawing.Color.White
        appearance85.TextVAlignAsString = "Middle"
        Me.lblChobo.Appearance = appearance85
        Me.lblChobo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblChobo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChobo.Location = New System.Drawing.Point(268, 0)
        Me.lblChobo.Name = "lblChobo"
        Me.lblChobo.Size = New System.Drawing.Size(225, 27)
        Me.lblChobo.TabIndex = 2
        Me.lblChobo.Text = "勘定科目"
        '
        'uclHojoCode
        '
        Me.uclHojoCode.Enabled = False
        Me.uclHojoCode.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclHojoCode.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclHojoCode.IsShowGuide = True
        Me.uclHojoCode.Location = New System.Drawing.Point(403, 4)
        Me.uclHojoCode.Modified = False
        Me.uclHojoCode.Name = "uclHojoCode"
        Me.uclHojoCode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclHojoCode.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoCode.TabIndex = 3
        Me.uclHojoCode.TabStop = False
        '
        'txtHojoHyojiName
        '
        Me.txtHojoHyojiName.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtHojoHyojiName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtHojoHyojiName.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtHojoHyojiName.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtHojoHyojiName.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHojoHyojiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoHyojiName.Enabled = False
        Me.txtHojoHyojiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoHyojiName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHojoHyojiName.Location = New System.Drawing.Point(648, 4)
        Me.txtHojoHyojiName.Name = "txtHojoHyojiName"
        Me.txtHojoHyojiName.ReadOnly = True
        Me.txtHojoHyojiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtHojoHyojiName.Size = New System.Drawing.Size(137, 20)
        Me.txtHojoHyojiName.TabIndex = 4
        Me.txtHojoHyojiName.TabStop = False
        Me.txtHojoHyojiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'pnlInputArea
        '
        Me.pnlInputArea.Controls.Add(Me.lblGenzaiZandaka)
        Me.pnlInputArea.Controls.Add(Me.JalnorexLine1)
        Me.pnlInputArea.Controls.Add(Me.lblShohizeigaku)
        Me.pnlInputArea.Controls.Add(Me.uclKakuninMark)
        Me.pnlInputArea.Controls.Add(Me.txtGenzaiZandaka)
        Me.pnlInputArea.Controls.Add(Me.linShohizeigakuBottom)
        Me.pnlInputArea.Controls.Add(Me.txtZeinukiKingaku)
        Me.pnlInputArea.Controls.Add(Me.txtShukkingaku)
        Me.pnlInputArea.Controls.Add(Me.txtNyukingaku)
        Me.pnlInputArea.Controls.Add(Me.txtShohizeiKbn)
        Me.pnlInputArea.Controls.Add(Me.lblDenpyoNumber)
        Me.pnlInputArea.Controls.Add(Me.txtDenpyoNumber)
        Me.pnlInputArea.Controls.Add(Me.lblAdditionalInfoInput)
        Me.pnlInputArea.Controls.Add(Me.lblAdditionalInfo)
        Me.pnlInputArea.Controls.Add(Me.lblShukkingaku)
        Me.pnlInputArea.Controls.Add(Me.lblNyukingaku)
        Me.pnlInputArea.Controls.Add(Me.lblKakuninMark)
        Me.pnlInputArea.Controls.Add(Me.lblFusen)
        Me.pnlInputArea.Controls.Add(Me.lblKakuchoTekiyo)
        Me.pnlInputArea.Controls.Add(Me.lblAitekataSeikyuKbn)
        Me.pnlInputArea.Controls.Add(Me.lblAitekataKazeiKbn)
        Me.pnlInputArea.Controls.Add(Me.lblAitekataZeiritsuKbn)
        Me.pnlInputArea.Controls.Add(Me.lblAitekataInputKbn)
        Me.pnlInputArea.Controls.Add(Me.lblAitekataBumon)
        Me.pnlInputArea.Controls.Add(Me.lblNaibuTorihikiKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKessanKbn)
        Me.pnlInputArea.Controls.Add(Me.linAite)
        Me.pnlInputArea.Controls.Add(Me.lblDenpyoDateDay)
        Me.pnlInputArea.Controls.Add(Me.txtKakuchoTekiyo)
        Me.pnlInputArea.Controls.Add(Me.linLockIcon)
        Me.pnlInputArea.Controls.Add(Me.uclAitekataBumonCode)
        Me.pnlInputArea.Controls.Add(Me.uclAitekataInputKbn)
        Me.pnlInputArea.Controls.Add(Me.uclAitekataKazeiKbn)
        Me.pnlInputArea.Controls.Add(Me.uclAitekataSeikyuKbn)
        Me.pnlInputArea.Controls.Add(Me.uclAitekataZeiritsuKbn)
        Me.pnlInputArea.Controls.Add(Me.uclAitekataHojoCode)
        Me.pnlInputArea.Controls.Add(Me.uclAitekataKamokuCode)
        Me.pnlInputArea.Controls.Add(Me.chkNaibuTorihikiKbn)
        Me.pnlInputArea.Controls.Add(Me.linKakuninMarkBottom)
        Me.pnlInputArea.Controls.Add(Me.linKakuninMarkTop)
        Me.pnlInputArea.Controls.Add(Me.linKakuninMarkRight)
        Me.pnlInputArea.Controls.Add(Me.linKakuninMarkLeft)
        Me.pnlInputArea.Controls.Add(Me.uclFusen)
        Me.pnlInputArea.Controls.Add(Me.lblAitekata)
        Me.pnlInputArea.Controls.Add(Me.txtAitekataKamokuHyojiName)
        Me.pnlInputArea.Controls.Add(Me.lblTekiyo)
        Me.pnlInputArea.Controls.Add(Me.txtDenpyoDateDay)
        Me.pnlInputArea.Controls.Add(Me.lblDenpyoDateMonth)
        Me.pnlInputArea.Controls.Add(Me.txtDenpyoDateMonth)
        Me.pnlInputArea.Controls.Add(Me.txtAitekataHojoHyojiName)
        Me.pnlInputArea.Controls.Add(Me.linNaibuTorihikiKbnBox)
        Me.pnlInputArea.Controls.Add(Me.lblDeleteKbn)
        Me.pnlInputArea.Controls.Add(Me.txtDeleteKbn)
        Me.pnlInputArea.Controls.Add(Me.txtKessanKbn)
        Me.pnlInputArea.Controls.Add(Me.uclTekiyo)
        Me.pnlInputArea.Controls.Add(Me.txtShohizeigaku)
        Me.pnlInputArea.Location = New System.Drawing.Point(8, 4)
        Me.pnlInputArea.Name = "pnlInputArea"
        Me.pnlInputArea.Size = New System.Drawing.Size(982, 118)
        Me.pnlInputArea.TabIndex = 3
        '
        'lblGenzaiZandaka
        '
        appearance87.ForeColor = System.Drawing.Color.White
        appearance87.TextHAlignAsString = "Center"
        appearance87.TextVAlignAsString = "Middle"
        Me.lblGenzaiZandaka.Appearance = appearance87
        Me.lblGenzaiZandaka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblGenzaiZandaka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblGenzaiZandaka.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGenzaiZandaka.Location = New System.Drawing.Point(863, 0)
        Me.lblGenzaiZandaka.Name = "lblGenzaiZandaka"
        Me.lblGenzaiZandaka.Size = New System.Drawing.Size(118, 51)
        Me.lblGenzaiZandaka.TabIndex = 61
        Me.lblGenzaiZandaka.Text = "現在残高"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineColor = System.Drawing.Color.SteelBlue
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left
        Me.JalnorexLine1.Location = New System.Drawing.Point(649, 94)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(1, 23)
        Me.JalnorexLine1.TabIndex = 101
        Me.JalnorexLine1.TabStop = False
        '
        'lblShohizeigaku
        '
        appearance89.ForeColor = System.Drawing.Color.White
        appearance89.TextHAlignAsString = "Center"
        appearance89.TextVAlignAsString = "Middle"
        Me.lblShohizeigaku.Appearance = appearance89
        Me.lblShohizeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblShohizeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShohizeigaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizeigaku.Location = New System.Drawing.Point(629, 28)
        Me.lblShohizeigaku.Name = "lblShohizeigaku"
        Me.lblShohizeigaku.Size = New System.Drawing.Size(235, 23)
        Me.lblShohizeigaku.TabIndex = 14
        Me.lblShohizeigaku.Text = "相手方　消費税額"
        '
        'uclKakuninMark
        '
        Me.uclKakuninMark.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclKakuninMark.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKakuninMark.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKakuninMark.Location = New System.Drawing.Point(580, 94)
        Me.uclKakuninMark.Modified = False
        Me.uclKakuninMark.Name = "uclKakuninMark"
        Me.uclKakuninMark.SelectedItem = Nothing
        Me.uclKakuninMark.SelectedText = Nothing
        Me.uclKakuninMark.Size = New System.Drawing.Size(50, 23)
        Me.uclKakuninMark.TabIndex = 18
        '
        'txtGenzaiZandaka
        '
        Me.txtGenzaiZandaka.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGenzaiZandaka.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtGenzaiZandaka.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtGenzaiZandaka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtGenzaiZandaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGenzaiZandaka.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtGenzaiZandaka.Location = New System.Drawing.Point(863, 50)
        Me.txtGenzaiZandaka.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtGenzaiZandaka.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtGenzaiZandaka.Name = "txtGenzaiZandaka"
        Me.txtGenzaiZandaka.ReadOnly = True
        Me.txtGenzaiZandaka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CtrlAdd, GrapeCity.Win.Input.KeyActions.CtrlSubtract, GrapeCity.Win.Input.KeyActions.CtrlMultiply, GrapeCity.Win.Input.KeyActions.CtrlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtGenzaiZandaka.Size = New System.Drawing.Size(118, 67)
        Me.txtGenzaiZandaka.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtGenzaiZandaka.TabIndex = 21
        Me.txtGenzaiZandaka.TabStop = False
        Me.txtGenzaiZandaka.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGenzaiZandaka.Value = Nothing
        '
        'linShohizeigakuBottom
        '
        Me.linShohizeigakuBottom.LineColor = System.Drawing.Color.SteelBlue
        Me.linShohizeigakuBottom.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.linShohizeigakuBottom.Location = New System.Drawing.Point(629, 116)
        Me.linShohizeigakuBottom.Name = "linShohizeigakuBottom"
        Me.linShohizeigakuBottom.Size = New System.Drawing.Size(335, 1)
        Me.linShohizeigakuBottom.TabIndex = 100
        Me.linShohizeigakuBottom.TabStop = False
        '
        'txtZeinukiKingaku
        '
        Me.txtZeinukiKingaku.BackColor = System.Drawing.Color.Lavender
        Me.txtZeinukiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeinukiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtZeinukiKingaku.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtZeinukiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeinukiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtZeinukiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeinukiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeinukiKingaku.IsUseTenKeyDecimalReplace = True
        Me.txtZeinukiKingaku.Location = New System.Drawing.Point(629, 77)
        Me.txtZeinukiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeinukiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeinukiKingaku.Name = "txtZeinukiKingaku"
        Me.txtZeinukiKingaku.ReadOnly = True
        Me.txtZeinukiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CtrlAdd, GrapeCity.Win.Input.KeyActions.CtrlSubtract, GrapeCity.Win.Input.KeyActions.CtrlMultiply, GrapeCity.Win.Input.KeyActions.CtrlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtZeinukiKingaku.Size = New System.Drawing.Size(235, 18)
        Me.txtZeinukiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtZeinukiKingaku.TabIndex = 94
        Me.txtZeinukiKingaku.TabStop = False
        Me.txtZeinukiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeinukiKingaku.Value = Nothing
        Me.txtZeinukiKingaku.Visible = False
        '
        'txtShukkingaku
        '
        Me.txtShukkingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShukkingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtShukkingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShukkingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtShukkingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShukkingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShukkingaku.IsUseTenKeyDecimalReplace = True
        Me.txtShukkingaku.Location = New System.Drawing.Point(746, 50)
        Me.txtShukkingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShukkingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShukkingaku.Name = "txtShukkingaku"
        Me.txtShukkingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CtrlAdd, GrapeCity.Win.Input.KeyActions.CtrlSubtract, GrapeCity.Win.Input.KeyActions.CtrlMultiply, GrapeCity.Win.Input.KeyActions.CtrlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtShukkingaku.Size = New System.Drawing.Size(118, 45)
        Me.txtShukkingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtShukkingaku.TabIndex = 20
        Me.txtShukkingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShukkingaku.Value = Nothing
        '
        'txtNyukingaku
        '
        Me.txtNyukingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNyukingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtNyukingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNyukingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtNyukingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNyukingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNyukingaku.IsUseTenKeyDecimalReplace = True
        Me.txtNyukingaku.Location = New System.Drawing.Point(629, 50)
        Me.txtNyukingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNyukingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNyukingaku.Name = "txtNyukingaku"
        Me.txtNyukingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CtrlAdd, GrapeCity.Win.Input.KeyActions.CtrlSubtract, GrapeCity.Win.Input.KeyActions.CtrlMultiply, GrapeCity.Win.Input.KeyActions.CtrlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNyukingaku.Size = New System.Drawing.Size(118, 45)
        Me.txtNyukingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtNyukingaku.TabIndex = 19
        Me.txtNyukingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNyukingaku.Value = Nothing
        '
        'txtShohizeiKbn
        '
        Me.txtShohizeiKbn.BackColor = System.Drawing.Color.Lavender
        Me.txtShohizeiKbn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtShohizeiKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShohizeiKbn.Location = New System.Drawing.Point(629, 94)
        Me.txtShohizeiKbn.Name = "txtShohizeiKbn"
        Me.txtShohizeiKbn.ReadOnly = True
        Me.txtShohizeiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtShohizeiKbn.Size = New System.Drawing.Size(21, 23)
        Me.txtShohizeiKbn.TabIndex = 96
        Me.txtShohizeiKbn.TabStop = False
        Me.txtShohizeiKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtShohizeiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblDenpyoNumber
        '
        appearance92.ForeColor = System.Drawing.Color.White
        appearance92.TextHAlignAsString = "Center"
        appearance92.TextVAlignAsString = "Middle"
        Me.lblDenpyoNumber.Appearance = appearance92
        Me.lblDenpyoNumber.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDenpyoNumber.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDenpyoNumber.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDenpyoNumber.Location = New System.Drawing.Point(20, 0)
        Me.lblDenpyoNumber.Name = "lblDenpyoNumber"
        Me.lblDenpyoNumber.Size = New System.Drawing.Size(54, 51)
        Me.lblDenpyoNumber.TabIndex = 0
        Me.lblDenpyoNumber.Text = "No."
        '
        'txtDenpyoNumber
        '
        Me.txtDenpyoNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.txtDenpyoNumber.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoNumber.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtDenpyoNumber.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtDenpyoNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDenpyoNumber.Format = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtDenpyoNumber.Location = New System.Drawing.Point(20, 50)
        Me.txtDenpyoNumber.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtDenpyoNumber.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoNumber.Name = "txtDenpyoNumber"
        Me.txtDenpyoNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CtrlAdd, GrapeCity.Win.Input.KeyActions.CtrlSubtract, GrapeCity.Win.Input.KeyActions.CtrlMultiply, GrapeCity.Win.Input.KeyActions.CtrlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtDenpyoNumber.Size = New System.Drawing.Size(54, 67)
        Me.txtDenpyoNumber.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoNumber.TabIndex = 4
        Me.txtDenpyoNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDenpyoNumber.Value = Nothing
        '
        'lblAdditionalInfoInput
        '
        appearance93.BackColor = System.Drawing.SystemColors.Control
        appearance93.BackColorDisabled = System.Drawing.SystemColors.Control
        appearance93.BorderColor = System.Drawing.Color.SteelBlue
        appearance93.ForeColor = System.Drawing.Color.White
        appearance93.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        appearance93.TextHAlignAsString = "Center"
        appearance93.TextVAlignAsString = "Middle"
        Me.lblAdditionalInfoInput.Appearance = appearance93
        Me.lblAdditionalInfoInput.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAdditionalInfoInput.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAdditionalInfoInput.Location = New System.Drawing.Point(458, 94)
        Me.lblAdditionalInfoInput.Name = "lblAdditionalInfoInput"
        Me.lblAdditionalInfoInput.Size = New System.Drawing.Size(84, 23)
        Me.lblAdditionalInfoInput.TabIndex = 93
        '
        'lblAdditionalInfo
        '
        appearance95.ForeColor = System.Drawing.Color.White
        appearance95.TextHAlignAsString = "Center"
        appearance95.TextVAlignAsString = "Middle"
        Me.lblAdditionalInfo.Appearance = appearance95
        Me.lblAdditionalInfo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdditionalInfo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAdditionalInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAdditionalInfo.Location = New System.Drawing.Point(458, 28)
        Me.lblAdditionalInfo.Name = "lblAdditionalInfo"
        Me.lblAdditionalInfo.Size = New System.Drawing.Size(84, 23)
        Me.lblAdditionalInfo.TabIndex = 89
        Me.lblAdditionalInfo.Text = "付加情報"
        '
        'lblShukkingaku
        '
        appearance98.ForeColor = System.Drawing.Color.White
        appearance98.TextHAlignAsString = "Center"
        appearance98.TextVAlignAsString = "Middle"
        Me.lblShukkingaku.Appearance = appearance98
        Me.lblShukkingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblShukkingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShukkingaku.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShukkingaku.Location = New System.Drawing.Point(746, 0)
        Me.lblShukkingaku.Name = "lblShukkingaku"
        Me.lblShukkingaku.Size = New System.Drawing.Size(118, 29)
        Me.lblShukkingaku.TabIndex = 59
        Me.lblShukkingaku.Text = KingakuLabelShukkin
        '
        'lblNyukingaku
        '
        appearance143.ForeColor = System.Drawing.Color.White
        appearance143.TextHAlignAsString = "Center"
        appearance143.TextVAlignAsString = "Middle"
        Me.lblNyukingaku.Appearance = appearance143
        Me.lblNyukingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNyukingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNyukingaku.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNyukingaku.Location = New System.Drawing.Point(629, 0)
        Me.lblNyukingaku.Name = "lblNyukingaku"
        Me.lblNyukingaku.Size = New System.Drawing.Size(118, 29)
        Me.lblNyukingaku.TabIndex = 15
        Me.lblNyukingaku.Text = KingakuLabelNyuKin
        '
        'lblKakuninMark
        '
        appearance145.ForeColor = System.Drawing.Color.White
        appearance145.TextHAlignAsString = "Center"
        appearance145.TextVAlignAsString = "Middle"
        Me.lblKakuninMark.Appearance = appearance145
        Me.lblKakuninMark.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKakuninMark.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKakuninMark.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMark.Location = New System.Drawing.Point(580, 28)
        Me.lblKakuninMark.Name = "lblKakuninMark"
        Me.lblKakuninMark.Size = New System.Drawing.Size(50, 23)
        Me.lblKakuninMark.TabIndex = 14
        Me.lblKakuninMark.Text = "確ﾏｰｸ"
        '
        'lblFusen
        '
        appearance147.ForeColor = System.Drawing.Color.White
        appearance147.TextHAlignAsString = "Center"
        appearance147.TextVAlignAsString = "Middle"
        Me.lblFusen.Appearance = appearance147
        Me.lblFusen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFusen.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFusen.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFusen.Location = New System.Drawing.Point(541, 28)
        Me.lblFusen.Name = "lblFusen"
        Me.lblFusen.Size = New System.Drawing.Size(40, 23)
        Me.lblFusen.TabIndex = 14
        Me.lblFusen.Text = "付箋"
        '
        'lblKakuchoTekiyo
        '
        appearance149.ForeColor = System.Drawing.Color.White
        appearance149.TextHAlignAsString = "Center"
        appearance149.TextVAlignAsString = "Middle"
        Me.lblKakuchoTekiyo.Appearance = appearance149
        Me.lblKakuchoTekiyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKakuchoTekiyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKakuchoTekiyo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuchoTekiyo.Location = New System.Drawing.Point(338, 28)
        Me.lblKakuchoTekiyo.Name = "lblKakuchoTekiyo"
        Me.lblKakuchoTekiyo.Size = New System.Drawing.Size(121, 23)
        Me.lblKakuchoTekiyo.TabIndex = 14
        Me.lblKakuchoTekiyo.Text = "帳簿のみ保存の特例"
        '
        'lblAitekataSeikyuKbn
        '
        appearance151.ForeColor = System.Drawing.Color.White
        appearance151.TextHAlignAsString = "Center"
        appearance151.TextVAlignAsString = "Middle"
        Me.lblAitekataSeikyuKbn.Appearance = appearance151
        Me.lblAitekataSeikyuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAitekataSeikyuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAitekataSeikyuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAitekataSeikyuKbn.Location = New System.Drawing.Point(299, 28)
        Me.lblAitekataSeikyuKbn.Name = "lblAitekataSeikyuKbn"
        Me.lblAitekataSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblAitekataSeikyuKbn.TabIndex = 8
        Me.lblAitekataSeikyuKbn.Text = SeikyuMeisaiText2
        '
        'lblAitekataKazeiKbn
        '
        appearance153.ForeColor = System.Drawing.Color.White
        appearance153.TextHAlignAsString = "Center"
        appearance153.TextVAlignAsString = "Middle"
        Me.lblAitekataKazeiKbn.Appearance = appearance153
        Me.lblAitekataKazeiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAitekataKazeiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAitekataKazeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAitekataKazeiKbn.Location = New System.Drawing.Point(260, 28)
        Me.lblAitekataKazeiKbn.Name = "lblAitekataKazeiKbn"
        Me.lblAitekataKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblAitekataKazeiKbn.TabIndex = 7
        Me.lblAitekataKazeiKbn.Text = "課区"
        '
        'lblAitekataZeiritsuKbn
        '
        appearance155.ForeColor = System.Drawing.Color.White
        appearance155.TextHAlignAsString = "Center"
        appearance155.TextVAlignAsString = "Middle"
        Me.lblAitekataZeiritsuKbn.Appearance = appearance155
        Me.lblAitekataZeiritsuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAitekataZeiritsuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAitekataZeiritsuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAitekataZeiritsuKbn.Location = New System.Drawing.Point(205, 28)
        Me.lblAitekataZeiritsuKbn.Name = "lblAitekataZeiritsuKbn"
        Me.lblAitekataZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.lblAitekataZeiritsuKbn.TabIndex = 6
        Me.lblAitekataZeiritsuKbn.Text = "税率"
        '
        'lblAitekataInputKbn
        '
        appearance157.ForeColor = System.Drawing.Color.White
        appearance157.TextHAlignAsString = "Center"
        appearance157.TextVAlignAsString = "Middle"
        Me.lblAitekataInputKbn.Appearance = appearance157
        Me.lblAitekataInputKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAitekataInputKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAitekataInputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAitekataInputKbn.Location = New System.Drawing.Point(166, 28)
        Me.lblAitekataInputKbn.Name = "lblAitekataInputKbn"
        Me.lblAitekataInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblAitekataInputKbn.TabIndex = 5
        Me.lblAitekataInputKbn.Text = "入力"
        '
        'lblAitekataBumon
        '
        appearance159.ForeColor = System.Drawing.Color.White
        appearance159.TextHAlignAsString = "Center"
        appearance159.TextVAlignAsString = "Middle"
        Me.lblAitekataBumon.Appearance = appearance159
        Me.lblAitekataBumon.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAitekataBumon.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAitekataBumon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAitekataBumon.Location = New System.Drawing.Point(127, 28)
        Me.lblAitekataBumon.Name = "lblAitekataBumon"
        Me.lblAitekataBumon.Size = New System.Drawing.Size(40, 23)
        Me.lblAitekataBumon.TabIndex = 4
        Me.lblAitekataBumon.Text = "ｺｰﾄﾞ"
        '
        'lblNaibuTorihikiKbn
        '
        appearance161.ForeColor = System.Drawing.Color.White
        appearance161.TextHAlignAsString = "Center"
        appearance161.TextVAlignAsString = "Middle"
        Me.lblNaibuTorihikiKbn.Appearance = appearance161
        Me.lblNaibuTorihikiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNaibuTorihikiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNaibuTorihikiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaibuTorihikiKbn.Location = New System.Drawing.Point(73, 28)
        Me.lblNaibuTorihikiKbn.Name = "lblNaibuTorihikiKbn"
        Me.lblNaibuTorihikiKbn.Size = New System.Drawing.Size(55, 23)
        Me.lblNaibuTorihikiKbn.TabIndex = 4
        Me.lblNaibuTorihikiKbn.Text = "内部取"
        '
        'lblKessanKbn
        '
        appearance163.ForeColor = System.Drawing.Color.White
        appearance163.TextHAlignAsString = "Center"
        appearance163.TextVAlignAsString = "Middle"
        Me.lblKessanKbn.Appearance = appearance163
        Me.lblKessanKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKessanKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKessanKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessanKbn.Location = New System.Drawing.Point(0, 28)
        Me.lblKessanKbn.Name = "lblKessanKbn"
        Me.lblKessanKbn.Size = New System.Drawing.Size(21, 23)
        Me.lblKessanKbn.TabIndex = 4
        Me.lblKessanKbn.Text = "決"
        '
        'linAite
        '
        Me.linAite.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linAite.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left
        Me.linAite.Location = New System.Drawing.Point(166, 50)
        Me.linAite.Name = "linAite"
        Me.linAite.Size = New System.Drawing.Size(1, 45)
        Me.linAite.TabIndex = 88
        Me.linAite.TabStop = False
        '
        'lblDenpyoDateDay
        '
        appearance165.ForeColor = System.Drawing.Color.White
        appearance165.TextHAlignAsString = "Center"
        appearance165.TextVAlignAsString = "Middle"
        Me.lblDenpyoDateDay.Appearance = appearance165
        Me.lblDenpyoDateDay.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDenpyoDateDay.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDenpyoDateDay.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDenpyoDateDay.Location = New System.Drawing.Point(100, 0)
        Me.lblDenpyoDateDay.Name = "lblDenpyoDateDay"
        Me.lblDenpyoDateDay.Size = New System.Drawing.Size(28, 29)
        Me.lblDenpyoDateDay.TabIndex = 2
        Me.lblDenpyoDateDay.Text = "日"
        '
        'txtKakuchoTekiyo
        '
        Me.txtKakuchoTekiyo.BackColor = System.Drawing.Color.Lavender
        Me.txtKakuchoTekiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuchoTekiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuchoTekiyo.Location = New System.Drawing.Point(338, 94)
        Me.txtKakuchoTekiyo.Name = "txtKakuchoTekiyo"
        Me.txtKakuchoTekiyo.ReadOnly = True
        Me.txtKakuchoTekiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtKakuchoTekiyo.Size = New System.Drawing.Size(121, 23)
        Me.txtKakuchoTekiyo.TabIndex = 16
        Me.txtKakuchoTekiyo.TabStop = False
        Me.txtKakuchoTekiyo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtKakuchoTekiyo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'linLockIcon
        '
        Me.linLockIcon.BackColor = System.Drawing.SystemColors.Control
        Me.linLockIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.linLockIcon.LineColor = System.Drawing.Color.SteelBlue
        Me.linLockIcon.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.FullRectangle
        Me.linLockIcon.Location = New System.Drawing.Point(0, 72)
        Me.linLockIcon.Name = "linLockIcon"
        Me.linLockIcon.Size = New System.Drawing.Size(21, 23)
        Me.linLockIcon.TabIndex = 41
        Me.linLockIcon.TabStop = False
        '
        'uclAitekataBumonCode
        '
        Me.uclAitekataBumonCode.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclAitekataBumonCode.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclAitekataBumonCode.IsShowGuide = True
        Me.uclAitekataBumonCode.Location = New System.Drawing.Point(127, 94)
        Me.uclAitekataBumonCode.Modified = False
        Me.uclAitekataBumonCode.Name = "uclAitekataBumonCode"
        Me.uclAitekataBumonCode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclAitekataBumonCode.Size = New System.Drawing.Size(40, 23)
        Me.uclAitekataBumonCode.TabIndex = 10
        '
        'uclAitekataInputKbn
        '
        Me.uclAitekataInputKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclAitekataInputKbn.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclAitekataInputKbn.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclAitekataInputKbn.IsShowGuide = True
        Me.uclAitekataInputKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclAitekataInputKbn.Location = New System.Drawing.Point(166, 94)
        Me.uclAitekataInputKbn.Modified = False
        Me.uclAitekataInputKbn.Name = "uclAitekataInputKbn"
        Me.uclAitekataInputKbn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclAitekataInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.uclAitekataInputKbn.TabIndex = 11
        Me.uclAitekataInputKbn.TextFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'uclAitekataKazeiKbn
        '
        Me.uclAitekataKazeiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclAitekataKazeiKbn.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclAitekataKazeiKbn.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclAitekataKazeiKbn.IsShowGuide = True
        Me.uclAitekataKazeiKbn.Location = New System.Drawing.Point(260, 94)
        Me.uclAitekataKazeiKbn.Modified = False
        Me.uclAitekataKazeiKbn.Name = "uclAitekataKazeiKbn"
        Me.uclAitekataKazeiKbn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclAitekataKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.uclAitekataKazeiKbn.TabIndex = 13
        '
        'uclAitekataSeikyuKbn
        '
        Me.uclAitekataSeikyuKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclAitekataSeikyuKbn.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclAitekataSeikyuKbn.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclAitekataSeikyuKbn.IsShowGuide = True
        Me.uclAitekataSeikyuKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclAitekataSeikyuKbn.Location = New System.Drawing.Point(299, 94)
        Me.uclAitekataSeikyuKbn.Modified = False
        Me.uclAitekataSeikyuKbn.Name = "uclAitekataSeikyuKbn"
        Me.uclAitekataSeikyuKbn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclAitekataSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.uclAitekataSeikyuKbn.TabIndex = 14
        Me.uclAitekataSeikyuKbn.TextFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'uclAitekataZeiritsuKbn
        '
        Me.uclAitekataZeiritsuKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclAitekataZeiritsuKbn.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclAitekataZeiritsuKbn.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclAitekataZeiritsuKbn.IsShowGuide = True
        Me.uclAitekataZeiritsuKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclAitekataZeiritsuKbn.Location = New System.Drawing.Point(205, 94)
        Me.uclAitekataZeiritsuKbn.Modified = False
        Me.uclAitekataZeiritsuKbn.Name = "uclAitekataZeiritsuKbn"
        Me.uclAitekataZeiritsuKbn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclAitekataZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.uclAitekataZeiritsuKbn.TabIndex = 12
        Me.uclAitekataZeiritsuKbn.TextFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'uclAitekataHojoCode
        '
        Me.uclAitekataHojoCode.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclAitekataHojoCode.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclAitekataHojoCode.IsShowGuide = True
        Me.uclAitekataHojoCode.Location = New System.Drawing.Point(127, 72)
        Me.uclAitekataHojoCode.Modified = False
        Me.uclAitekataHojoCode.Name = "uclAitekataHojoCode"
        Me.uclAitekataHojoCode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclAitekataHojoCode.Size = New System.Drawing.Size(40, 23)
        Me.uclAitekataHojoCode.TabIndex = 9
        '
        'uclAitekataKamokuCode
        '
        Me.uclAitekataKamokuCode.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclAitekataKamokuCode.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclAitekataKamokuCode.IsShowGuide = True
        Me.uclAitekataKamokuCode.Location = New System.Drawing.Point(127, 50)
        Me.uclAitekataKamokuCode.Modified = False
        Me.uclAitekataKamokuCode.Name = "uclAitekataKamokuCode"
        Me.uclAitekataKamokuCode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclAitekataKamokuCode.Size = New System.Drawing.Size(40, 23)
        Me.uclAitekataKamokuCode.TabIndex = 8
        '
        'chkNaibuTorihikiKbn
        '
        Me.chkNaibuTorihikiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.chkNaibuTorihikiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.chkNaibuTorihikiKbn.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkNaibuTorihikiKbn.Location = New System.Drawing.Point(91, 95)
        Me.chkNaibuTorihikiKbn.Name = "chkNaibuTorihikiKbn"
        Me.chkNaibuTorihikiKbn.Size = New System.Drawing.Size(20, 21)
        Me.chkNaibuTorihikiKbn.TabIndex = 7
        '
        'linKakuninMarkBottom
        '
        Me.linKakuninMarkBottom.LineColor = System.Drawing.Color.SteelBlue
        Me.linKakuninMarkBottom.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.linKakuninMarkBottom.Location = New System.Drawing.Point(574, 116)
        Me.linKakuninMarkBottom.Name = "linKakuninMarkBottom"
        Me.linKakuninMarkBottom.Size = New System.Drawing.Size(56, 1)
        Me.linKakuninMarkBottom.TabIndex = 47
        Me.linKakuninMarkBottom.TabStop = False
        '
        'linKakuninMarkTop
        '
        Me.linKakuninMarkTop.LineColor = System.Drawing.Color.SteelBlue
        Me.linKakuninMarkTop.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.linKakuninMarkTop.Location = New System.Drawing.Point(574, 94)
        Me.linKakuninMarkTop.Name = "linKakuninMarkTop"
        Me.linKakuninMarkTop.Size = New System.Drawing.Size(55, 1)
        Me.linKakuninMarkTop.TabIndex = 46
        Me.linKakuninMarkTop.TabStop = False
        '
        'linKakuninMarkRight
        '
        Me.linKakuninMarkRight.LineColor = System.Drawing.Color.SteelBlue
        Me.linKakuninMarkRight.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left
        Me.linKakuninMarkRight.Location = New System.Drawing.Point(629, 94)
        Me.linKakuninMarkRight.Name = "linKakuninMarkRight"
        Me.linKakuninMarkRight.Size = New System.Drawing.Size(1, 23)
        Me.linKakuninMarkRight.TabIndex = 45
        Me.linKakuninMarkRight.TabStop = False
        '
        'linKakuninMarkLeft
        '
        Me.linKakuninMarkLeft.LineColor = System.Drawing.Color.SteelBlue
        Me.linKakuninMarkLeft.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left
        Me.linKakuninMarkLeft.Location = New System.Drawing.Point(580, 94)
        Me.linKakuninMarkLeft.Name = "linKakuninMarkLeft"
        Me.linKakuninMarkLeft.Size = New System.Drawing.Size(1, 23)
        Me.linKakuninMarkLeft.TabIndex = 44
        Me.linKakuninMarkLeft.TabStop = False
        '
        'uclFusen
        '
        Me.uclFusen.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        appearance171.BackColorDisabled = System.Drawing.SystemColors.Control
        appearance171.BorderColor = System.Drawing.Color.SteelBlue
        appearance171.ImageHAlign = Infragistics.Win.HAlign.Center
        appearance171.ImageVAlign = Infragistics.Win.VAlign.Middle
        Me.uclFusen.Appearance = appearance171
        Me.uclFusen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclFusen.ClipNoteText = Nothing
        Me.uclFusen.ClipNoteTitleText = Nothing
        Me.uclFusen.ExecuteEnterClick = False
        Me.uclFusen.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFusen.ImageSize = New System.Drawing.Size(40, 14)
        Me.uclFusen.Location = New System.Drawing.Point(541, 94)
        Me.uclFusen.Name = "uclFusen"
        Me.uclFusen.ShowFocusRect = False
        Me.uclFusen.ShowOutline = False
        Me.uclFusen.Size = New System.Drawing.Size(40, 23)
        Me.uclFusen.TabIndex = 17
        Me.uclFusen.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.uclFusen.UseHotTracking = Infragistics.Win.DefaultableBoolean.[False]
        Me.uclFusen.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblAitekata
        '
        appearance173.ForeColor = System.Drawing.Color.White
        appearance173.TextHAlignAsString = "Center"
        appearance173.TextVAlignAsString = "Middle"
        Me.lblAitekata.Appearance = appearance173
        Me.lblAitekata.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAitekata.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAitekata.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAitekata.Location = New System.Drawing.Point(127, 0)
        Me.lblAitekata.Name = "lblAitekata"
        Me.lblAitekata.Size = New System.Drawing.Size(212, 29)
        Me.lblAitekata.TabIndex = 3
        Me.lblAitekata.Text = "相　　手　　方"
        '
        'txtAitekataKamokuHyojiName
        '
        Me.txtAitekataKamokuHyojiName.BackColor = System.Drawing.Color.Lavender
        Me.txtAitekataKamokuHyojiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtAitekataKamokuHyojiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAitekataKamokuHyojiName.Location = New System.Drawing.Point(166, 50)
        Me.txtAitekataKamokuHyojiName.Name = "txtAitekataKamokuHyojiName"
        Me.txtAitekataKamokuHyojiName.ReadOnly = True
        Me.txtAitekataKamokuHyojiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtAitekataKamokuHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.txtAitekataKamokuHyojiName.TabIndex = 21
        Me.txtAitekataKamokuHyojiName.TabStop = False
        '
        'lblTekiyo
        '
        appearance175.ForeColor = System.Drawing.Color.White
        appearance175.TextHAlignAsString = "Center"
        appearance175.TextVAlignAsString = "Middle"
        Me.lblTekiyo.Appearance = appearance175
        Me.lblTekiyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTekiyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTekiyo.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyo.Location = New System.Drawing.Point(338, 0)
        Me.lblTekiyo.Name = "lblTekiyo"
        Me.lblTekiyo.Size = New System.Drawing.Size(292, 29)
        Me.lblTekiyo.TabIndex = 16
        Me.lblTekiyo.Text = "摘             要"
        '
        'txtDenpyoDateDay
        '
        Me.txtDenpyoDateDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoDateDay.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtDenpyoDateDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtDenpyoDateDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoDateDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDenpyoDateDay.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtDenpyoDateDay.Location = New System.Drawing.Point(100, 50)
        Me.txtDenpyoDateDay.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtDenpyoDateDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoDateDay.Name = "txtDenpyoDateDay"
        Me.txtDenpyoDateDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CtrlAdd, GrapeCity.Win.Input.KeyActions.CtrlSubtract, GrapeCity.Win.Input.KeyActions.CtrlMultiply, GrapeCity.Win.Input.KeyActions.CtrlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtDenpyoDateDay.Size = New System.Drawing.Size(28, 45)
        Me.txtDenpyoDateDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoDateDay.TabIndex = 6
        Me.txtDenpyoDateDay.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDenpyoDateDay.Value = Nothing
        '
        'lblDenpyoDateMonth
        '
        appearance167.ForeColor = System.Drawing.Color.White
        appearance167.TextHAlignAsString = "Center"
        appearance167.TextVAlignAsString = "Middle"
        Me.lblDenpyoDateMonth.Appearance = appearance167
        Me.lblDenpyoDateMonth.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDenpyoDateMonth.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDenpyoDateMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDenpyoDateMonth.Location = New System.Drawing.Point(73, 0)
        Me.lblDenpyoDateMonth.Name = "lblDenpyoDateMonth"
        Me.lblDenpyoDateMonth.Size = New System.Drawing.Size(28, 29)
        Me.lblDenpyoDateMonth.TabIndex = 1
        Me.lblDenpyoDateMonth.Text = "月"
        '
        'txtDenpyoDateMonth
        '
        Me.txtDenpyoDateMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.txtDenpyoDateMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoDateMonth.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtDenpyoDateMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtDenpyoDateMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoDateMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDenpyoDateMonth.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtDenpyoDateMonth.Location = New System.Drawing.Point(73, 50)
        Me.txtDenpyoDateMonth.MaxValue = New Decimal(New Integer() {13, 0, 0, 0})
        Me.txtDenpyoDateMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoDateMonth.Name = "txtDenpyoDateMonth"
        Me.txtDenpyoDateMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CtrlAdd, GrapeCity.Win.Input.KeyActions.CtrlSubtract, GrapeCity.Win.Input.KeyActions.CtrlMultiply, GrapeCity.Win.Input.KeyActions.CtrlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtDenpyoDateMonth.Size = New System.Drawing.Size(28, 45)
        Me.txtDenpyoDateMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoDateMonth.TabIndex = 5
        Me.txtDenpyoDateMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDenpyoDateMonth.Value = Nothing
        '
        'txtAitekataHojoHyojiName
        '
        Me.txtAitekataHojoHyojiName.BackColor = System.Drawing.Color.Lavender
        Me.txtAitekataHojoHyojiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtAitekataHojoHyojiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAitekataHojoHyojiName.Location = New System.Drawing.Point(166, 72)
        Me.txtAitekataHojoHyojiName.Name = "txtAitekataHojoHyojiName"
        Me.txtAitekataHojoHyojiName.ReadOnly = True
        Me.txtAitekataHojoHyojiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtAitekataHojoHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.txtAitekataHojoHyojiName.TabIndex = 23
        Me.txtAitekataHojoHyojiName.TabStop = False
        '
        'linNaibuTorihikiKbnBox
        '
        Me.linNaibuTorihikiKbnBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.linNaibuTorihikiKbnBox.LineColor = System.Drawing.Color.SteelBlue
        Me.linNaibuTorihikiKbnBox.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.FullRectangle
        Me.linNaibuTorihikiKbnBox.Location = New System.Drawing.Point(73, 94)
        Me.linNaibuTorihikiKbnBox.Name = "linNaibuTorihikiKbnBox"
        Me.linNaibuTorihikiKbnBox.Size = New System.Drawing.Size(55, 23)
        Me.linNaibuTorihikiKbnBox.TabIndex = 41
        Me.linNaibuTorihikiKbnBox.TabStop = False
        '
        'lblDeleteKbn
        '
        appearance169.ForeColor = System.Drawing.Color.White
        appearance169.TextHAlignAsString = "Center"
        appearance169.TextVAlignAsString = "Middle"
        Me.lblDeleteKbn.Appearance = appearance169
        Me.lblDeleteKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDeleteKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDeleteKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDeleteKbn.Location = New System.Drawing.Point(0, 0)
        Me.lblDeleteKbn.Name = "lblDeleteKbn"
        Me.lblDeleteKbn.Size = New System.Drawing.Size(21, 29)
        Me.lblDeleteKbn.TabIndex = 4
        Me.lblDeleteKbn.Text = "削"
        '
        'txtDeleteKbn
        '
        Me.txtDeleteKbn.BackColor = System.Drawing.Color.Lavender
        Me.txtDeleteKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtDeleteKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDeleteKbn.Location = New System.Drawing.Point(0, 50)
        Me.txtDeleteKbn.Name = "txtDeleteKbn"
        Me.txtDeleteKbn.ReadOnly = True
        Me.txtDeleteKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtDeleteKbn.Size = New System.Drawing.Size(21, 23)
        Me.txtDeleteKbn.TabIndex = 21
        Me.txtDeleteKbn.TabStop = False
        Me.txtDeleteKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtDeleteKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtKessanKbn
        '
        appearance172.BackColorDisabled = System.Drawing.SystemColors.Control
        appearance172.BorderColor = System.Drawing.Color.SteelBlue
        appearance172.TextHAlignAsString = "Center"
        appearance172.TextVAlignAsString = "Middle"
        Me.txtKessanKbn.Appearance = appearance172
        Me.txtKessanKbn.BackColorInternal = System.Drawing.Color.Lavender
        Me.txtKessanKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtKessanKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessanKbn.Location = New System.Drawing.Point(0, 94)
        Me.txtKessanKbn.Name = "txtKessanKbn"
        Me.txtKessanKbn.Size = New System.Drawing.Size(21, 23)
        Me.txtKessanKbn.TabIndex = 21
        '
        'uclTekiyo
        '
        Me.uclTekiyo.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclTekiyo.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclTekiyo.IsAsteriskInput = True
        Me.uclTekiyo.IsShowGuide = True
        Me.uclTekiyo.KamokuNaibuID_Kari = 0
        Me.uclTekiyo.KamokuNaibuID_Kashi = 0
        Me.uclTekiyo.KamokuNaibuID_Shitei = 0
        Me.uclTekiyo.KamokuName_Kari = Nothing
        Me.uclTekiyo.KamokuName_Kashi = Nothing
        Me.uclTekiyo.KamokuName_Shitei = Nothing
        Me.uclTekiyo.Location = New System.Drawing.Point(338, 50)
        Me.uclTekiyo.MaeTekiyo = ""
        Me.uclTekiyo.Modified = False
        Me.uclTekiyo.Name = "uclTekiyo"
        Me.uclTekiyo.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclTekiyo.Size = New System.Drawing.Size(292, 45)
        Me.uclTekiyo.TabIndex = 15
        '
        'txtShohizeigaku
        '
        Me.txtShohizeigaku.BackColor = System.Drawing.Color.Lavender
        Me.txtShohizeigaku.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtShohizeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohizeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtShohizeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###", "", "", "-", "", "", "")
        Me.txtShohizeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShohizeigaku.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,###", "", "", "-", "", "0", "")
        Me.txtShohizeigaku.Location = New System.Drawing.Point(649, 94)
        Me.txtShohizeigaku.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.txtShohizeigaku.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147483648})
        Me.txtShohizeigaku.Name = "txtShohizeigaku"
        Me.txtShohizeigaku.ReadOnly = True
        Me.txtShohizeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CtrlAdd, GrapeCity.Win.Input.KeyActions.CtrlSubtract, GrapeCity.Win.Input.KeyActions.CtrlMultiply, GrapeCity.Win.Input.KeyActions.CtrlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtShohizeigaku.Size = New System.Drawing.Size(215, 23)
        Me.txtShohizeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeigaku.TabIndex = 97
        Me.txtShohizeigaku.TabStop = False
        Me.txtShohizeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShohizeigaku.Value = Nothing
        '
        'vsbDenpyoIchiran
        '
        Me.vsbDenpyoIchiran.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vsbDenpyoIchiran.Location = New System.Drawing.Point(988, 0)
        Me.vsbDenpyoIchiran.Name = "vsbDenpyoIchiran"
        Me.vsbDenpyoIchiran.NonAutoSize = New System.Drawing.Size(17, 112)
        Me.vsbDenpyoIchiran.ScrollBarInfo.Enabled = True
        Me.vsbDenpyoIchiran.ScrollBarInfo.LargeChange = 1
        Me.vsbDenpyoIchiran.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.vsbDenpyoIchiran.ScrollBarInfo.SetFocusOnClick = True
        Me.vsbDenpyoIchiran.Size = New System.Drawing.Size(17, 125)
        Me.vsbDenpyoIchiran.TabIndex = 2
        '
        'lblChoboHaihun
        '
        appearance1.ForeColor = System.Drawing.Color.White
        appearance1.TextVAlignAsString = "Middle"
        Me.lblChoboHaihun.Appearance = appearance1
        Me.lblChoboHaihun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblChoboHaihun.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoboHaihun.Location = New System.Drawing.Point(386, 0)
        Me.lblChoboHaihun.Name = "lblChoboHaihun"
        Me.lblChoboHaihun.Size = New System.Drawing.Size(16, 27)
        Me.lblChoboHaihun.TabIndex = 5
        Me.lblChoboHaihun.Text = "-"
        '
        'linChobo
        '
        Me.linChobo.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.linChobo.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.FullRectangle
        Me.linChobo.LineWidth = 2
        Me.linChobo.Location = New System.Drawing.Point(338, 2)
        Me.linChobo.Name = "linChobo"
        Me.linChobo.Size = New System.Drawing.Size(44, 24)
        Me.linChobo.TabIndex = 42
        Me.linChobo.TabStop = False
        '
        'uclBumonCode
        '
        Me.uclBumonCode.DisplayMode = Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.BumonGuideType.BumonNameAndCode
        Me.uclBumonCode.Enabled = False
        Me.uclBumonCode.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclBumonCode.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclBumonCode.IsShowGuide = True
        Me.uclBumonCode.Location = New System.Drawing.Point(448, 4)
        Me.uclBumonCode.Modified = False
        Me.uclBumonCode.Name = "uclBumonCode"
        Me.uclBumonCode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclBumonCode.TabIndex = 4
        Me.uclBumonCode.TabStop = False
        Me.uclBumonCode.Visible = False
        '
        'linBox1
        '
        Me.linBox1.BackColor = System.Drawing.SystemColors.Control
        Me.linBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.linBox1.LineColor = System.Drawing.Color.SteelBlue
        Me.linBox1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.FullRectangle
        Me.linBox1.Location = New System.Drawing.Point(0, 72)
        Me.linBox1.Name = "linBox1"
        Me.linBox1.Size = New System.Drawing.Size(21, 23)
        Me.linBox1.TabIndex = 41
        Me.linBox1.TabStop = False
        '
        'frmZaiSwSuitochoInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Name = "frmZaiSwSuitochoInput"
        Me.Text = "帳簿入力（出納帳形式）"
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
        CType(Me.dgdShiwakeDenpyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamokuHyojiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojoHyojiName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInputArea.ResumeLayout(False)
        CType(Me.txtGenzaiZandaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeinukiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShukkingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNyukingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDenpyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuchoTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNaibuTorihikiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAitekataKamokuHyojiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDenpyoDateDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDenpyoDateMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAitekataHojoHyojiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDeleteKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vsbDenpyoIchiran, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
