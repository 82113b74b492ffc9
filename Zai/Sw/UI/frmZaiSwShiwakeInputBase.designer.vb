Partial Class frmZaiSwShiwakeInputBase
    Inherits Zai.Fw.UI.frmZaiFwShiwakeInputBase

    'メモ: 以下の手順を使用すると、フォーム上での変更ができます。
    'コード エディターを使用してこのプロシージャを変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSwShiwakeInputBase))
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtShiwakeMaisu = New Framework.UI.JalnorexTextEditor()
        Me.guiShiwakeMaisu = New Zai.Fw.UI.frmZaiFwShiwakeGuide()
        Me.pnlUnderStatus = New Framework.UI.JalnorexFlowLayoutPanel()
        Me.lblZeiGakuShiwakeAutoKbn = New Framework.UI.JalnorexLabel()
        Me.lblZeikomiZeinukiChangeKbn = New Framework.UI.JalnorexLabel()
        Me.lblRenzokuSearch = New Framework.UI.JalnorexLabel()
        Me.uclInputBaseFixGuide = New Framework.UI.JalnorexFixGuide()
        Me.pnlInfo = New Framework.UI.JalnorexPanel()
        Me.lblInfo = New Framework.UI.JalnorexLabel()
        Me.pnlShiwakeStacker = New Framework.UI.JalnorexPanel()
        Me.lblShiwakeStackerNumber = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblSelectDenpyoNumber = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclShiwakeStackerEditor = New Zai.Fw.UI.ZaiFwSwShiwakeStackerTextEditor()
        Me.pnlShiwakeJisho = New Framework.UI.JalnorexPanel()
        Me.uclShiwakeJishoLabelNumber = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclShiwakeJishoLabel = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclShiwakeJisho = New Zai.Fw.UI.ZaiFwSwTannitsuJishoTextEditor()
        Me.lblCtrl = New Framework.UI.JalnorexLabel()
        Me.pnlBaseArea.SuspendLayout()
        Me.pnlBaseGetsuji.SuspendLayout()
        Me.pnlBaseInput.SuspendLayout()
        Me.pnlImage.SuspendLayout()
        CType(Me.picImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.epdShohizeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.epdKariSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.epdKashiSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiwakeMaisu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlUnderStatus.SuspendLayout()
        Me.pnlInfo.SuspendLayout()
        Me.pnlShiwakeStacker.SuspendLayout()
        Me.pnlShiwakeJisho.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.Location = New System.Drawing.Point(0, 21)
        Me.uclBaseHeader.Size = New System.Drawing.Size(1016, 36)
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Location = New System.Drawing.Point(0, 672)
        Me.staBaseStatusBar.Size = New System.Drawing.Size(1016, 24)
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F8KeyText = F8KeyDisp
        Me.uclBaseFunction.F9KeyText = F9KeyDisp
        Me.uclBaseFunction.Location = New System.Drawing.Point(0, 634)
        Me.uclBaseFunction.SF1KeyText = "分割表示"
        Me.uclBaseFunction.Size = New System.Drawing.Size(1016, 38)
        '
        'pnlBaseArea
        '
        Me.pnlBaseArea.Controls.Add(Me.lblCtrl)
        Me.pnlBaseArea.Size = New System.Drawing.Size(1014, 368)
        Me.pnlBaseArea.Controls.SetChildIndex(Me.pnlBaseImplantGuide, 0)
        Me.pnlBaseArea.Controls.SetChildIndex(Me.splBaseImplantGuide, 0)
        Me.pnlBaseArea.Controls.SetChildIndex(Me.pnlBaseList, 0)
        Me.pnlBaseArea.Controls.SetChildIndex(Me.lblCtrl, 0)
        '
        'pnlBaseList
        '
        Me.pnlBaseList.Size = New System.Drawing.Size(1014, 94)
        '
        'pnlBaseImplantGuide
        '
        Me.pnlBaseImplantGuide.Padding = New System.Windows.Forms.Padding(11, 2, 11, 1)
        '
        'pnlBaseGetsuji
        '
        Me.pnlBaseGetsuji.Controls.Add(Me.txtShiwakeMaisu)
        Me.pnlBaseGetsuji.Controls.SetChildIndex(Me.txtShiwakeMaisu, 0)
        Me.pnlBaseGetsuji.Controls.SetChildIndex(Me.GetsujiSelector1, 0)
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
        Me.pnlBaseInput.Controls.Add(Me.pnlShiwakeJisho)
        Me.pnlBaseInput.Controls.Add(Me.pnlShiwakeStacker)
        Me.pnlBaseInput.Controls.Add(Me.pnlInfo)
        Me.pnlBaseInput.Controls.Add(Me.pnlUnderStatus)
        Me.pnlBaseInput.Controls.Add(Me.uclInputBaseFixGuide)
        Me.pnlBaseInput.Location = New System.Drawing.Point(0, 420)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.uclInputBaseFixGuide, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.pnlUnderStatus, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.pnlInfo, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.pnlShiwakeStacker, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.pnlShiwakeJisho, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        '
        'pnlImage
        '
        Me.pnlImage.Size = New System.Drawing.Size(45, 0)
        '
        'picImage
        '
        Me.picImage.Size = New System.Drawing.Size(39, 0)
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
        'txtShiwakeMaisu
        '
        Me.txtShiwakeMaisu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiwakeMaisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiwakeMaisu.Location = New System.Drawing.Point(868, 2)
        Me.txtShiwakeMaisu.Name = "txtShiwakeMaisu"
        Me.txtShiwakeMaisu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiwakeMaisu.Size = New System.Drawing.Size(24, 20)
        Me.txtShiwakeMaisu.TabIndex = 2
        Me.txtShiwakeMaisu.Visible = False
        '
        'guiShiwakeMaisu
        '
        Me.guiShiwakeMaisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiShiwakeMaisu.GuideData = Nothing
        Me.guiShiwakeMaisu.GuideFormType = Nothing
        Me.guiShiwakeMaisu.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.Default
        Me.guiShiwakeMaisu.GuidePositionID = Nothing
        Me.guiShiwakeMaisu.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiShiwakeMaisu.ParentForm = Me
        Me.guiShiwakeMaisu.ShiwakeStartCheck = True
        Me.guiShiwakeMaisu.TargetControl = Me.txtShiwakeMaisu
        Me.guiShiwakeMaisu.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiShiwakeMaisu.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiShiwakeMaisu.UserContext = Nothing
        '
        'pnlUnderStatus
        '
        Me.pnlUnderStatus.Controls.Add(Me.lblZeiGakuShiwakeAutoKbn)
        Me.pnlUnderStatus.Controls.Add(Me.lblZeikomiZeinukiChangeKbn)
        Me.pnlUnderStatus.Controls.Add(Me.lblRenzokuSearch)
        Me.pnlUnderStatus.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.pnlUnderStatus.Location = New System.Drawing.Point(773, 123)
        Me.pnlUnderStatus.Name = "pnlUnderStatus"
        Me.pnlUnderStatus.Size = New System.Drawing.Size(149, 34)
        Me.pnlUnderStatus.TabIndex = 179
        '
        'lblZeiGakuShiwakeAutoKbn
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblZeiGakuShiwakeAutoKbn.Appearance = Appearance1
        Me.lblZeiGakuShiwakeAutoKbn.AutoSize = True
        Me.lblZeiGakuShiwakeAutoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiGakuShiwakeAutoKbn.Location = New System.Drawing.Point(4, 0)
        Me.lblZeiGakuShiwakeAutoKbn.Margin = New System.Windows.Forms.Padding(0)
        Me.lblZeiGakuShiwakeAutoKbn.Name = "lblZeiGakuShiwakeAutoKbn"
        Me.lblZeiGakuShiwakeAutoKbn.Size = New System.Drawing.Size(145, 17)
        Me.lblZeiGakuShiwakeAutoKbn.TabIndex = 2
        Me.lblZeiGakuShiwakeAutoKbn.Text = "【税額仕訳自動発生】"
        Me.lblZeiGakuShiwakeAutoKbn.Visible = False
        '
        'lblZeikomiZeinukiChangeKbn
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblZeikomiZeinukiChangeKbn.Appearance = Appearance2
        Me.lblZeikomiZeinukiChangeKbn.AutoSize = True
        Me.lblZeikomiZeinukiChangeKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeikomiZeinukiChangeKbn.Location = New System.Drawing.Point(4, 17)
        Me.lblZeikomiZeinukiChangeKbn.Margin = New System.Windows.Forms.Padding(0)
        Me.lblZeikomiZeinukiChangeKbn.Name = "lblZeikomiZeinukiChangeKbn"
        Me.lblZeikomiZeinukiChangeKbn.Size = New System.Drawing.Size(145, 17)
        Me.lblZeikomiZeinukiChangeKbn.TabIndex = 178
        Me.lblZeikomiZeinukiChangeKbn.Text = "【税込入力税抜変換】"
        Me.lblZeikomiZeinukiChangeKbn.Visible = False
        '
        'lblRenzokuSearch
        '
        Appearance3.ForeColor = System.Drawing.Color.OrangeRed
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblRenzokuSearch.Appearance = Appearance3
        Me.lblRenzokuSearch.AutoSize = True
        Me.lblRenzokuSearch.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRenzokuSearch.Location = New System.Drawing.Point(51, 34)
        Me.lblRenzokuSearch.Margin = New System.Windows.Forms.Padding(0)
        Me.lblRenzokuSearch.Name = "lblRenzokuSearch"
        Me.lblRenzokuSearch.Size = New System.Drawing.Size(98, 17)
        Me.lblRenzokuSearch.TabIndex = 177
        Me.lblRenzokuSearch.Text = "【連続検索中】"
        Me.lblRenzokuSearch.Visible = False
        '
        'uclInputBaseFixGuide
        '
        Me.uclInputBaseFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclInputBaseFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclInputBaseFixGuide.Dock = System.Windows.Forms.DockStyle.None
        Me.uclInputBaseFixGuide.FixGuideExclusionControlNames = CType(resources.GetObject("uclInputBaseFixGuide.FixGuideExclusionControlNames"), System.Collections.Generic.List(Of String))
        Me.uclInputBaseFixGuide.FixGuideFont = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.uclInputBaseFixGuide.FixGuideString = ""
        Me.uclInputBaseFixGuide.Location = New System.Drawing.Point(201, 120)
        Me.uclInputBaseFixGuide.Name = "uclInputBaseFixGuide"
        Me.uclInputBaseFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclInputBaseFixGuide.Size = New System.Drawing.Size(572, 38)
        Me.uclInputBaseFixGuide.TabIndex = 181
        Me.uclInputBaseFixGuide.TabStop = False
        Me.uclInputBaseFixGuide.UseConfirmArea = False
        '
        'pnlInfo
        '
        Me.pnlInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlInfo.Controls.Add(Me.lblInfo)
        Me.pnlInfo.Location = New System.Drawing.Point(0, 121)
        Me.pnlInfo.Name = "pnlInfo"
        Me.pnlInfo.Size = New System.Drawing.Size(202, 36)
        Me.pnlInfo.TabIndex = 182
        Me.pnlInfo.Visible = False
        '
        'lblInfo
        '
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.ForeColor = System.Drawing.Color.Red
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblInfo.Appearance = Appearance4
        Me.lblInfo.Location = New System.Drawing.Point(3, 6)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(194, 24)
        Me.lblInfo.TabIndex = 183
        Me.lblInfo.Text = "lblInfo"
        '
        'pnlShiwakeStacker
        '
        Me.pnlShiwakeStacker.Controls.Add(Me.lblShiwakeStackerNumber)
        Me.pnlShiwakeStacker.Controls.Add(Me.lblSelectDenpyoNumber)
        Me.pnlShiwakeStacker.Controls.Add(Me.uclShiwakeStackerEditor)
        Me.pnlShiwakeStacker.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.pnlShiwakeStacker.Location = New System.Drawing.Point(0, 122)
        Me.pnlShiwakeStacker.Name = "pnlShiwakeStacker"
        Me.pnlShiwakeStacker.Size = New System.Drawing.Size(200, 36)
        Me.pnlShiwakeStacker.TabIndex = 184
        Me.pnlShiwakeStacker.Visible = False
        '
        'lblShiwakeStackerNumber
        '
        Me.lblShiwakeStackerNumber.LabelFont = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.lblShiwakeStackerNumber.Location = New System.Drawing.Point(2, 18)
        Me.lblShiwakeStackerNumber.Name = "lblShiwakeStackerNumber"
        Me.lblShiwakeStackerNumber.Size = New System.Drawing.Size(112, 19)
        Me.lblShiwakeStackerNumber.TabIndex = 186
        Me.lblShiwakeStackerNumber.TabStop = False
        Me.lblShiwakeStackerNumber.Text = "伝票番号(↑↓)"
        '
        'lblSelectDenpyoNumber
        '
        Me.lblSelectDenpyoNumber.LabelFont = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.lblSelectDenpyoNumber.Location = New System.Drawing.Point(2, 2)
        Me.lblSelectDenpyoNumber.Name = "lblSelectDenpyoNumber"
        Me.lblSelectDenpyoNumber.Size = New System.Drawing.Size(112, 19)
        Me.lblSelectDenpyoNumber.TabIndex = 185
        Me.lblSelectDenpyoNumber.TabStop = False
        Me.lblSelectDenpyoNumber.Text = "引用番号入力"
        '
        'uclShiwakeStackerEditor
        '
        Me.uclShiwakeStackerEditor.DenpyoNumberNumbering = False
        Me.uclShiwakeStackerEditor.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclShiwakeStackerEditor.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclShiwakeStackerEditor.IsShowGuide = True
        Me.uclShiwakeStackerEditor.Location = New System.Drawing.Point(122, 0)
        Me.uclShiwakeStackerEditor.Modified = False
        Me.uclShiwakeStackerEditor.Name = "uclShiwakeStackerEditor"
        Me.uclShiwakeStackerEditor.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclShiwakeStackerEditor.Size = New System.Drawing.Size(kariShohizeiKbnError, 35)
        Me.uclShiwakeStackerEditor.TabIndex = 104
        '
        'pnlShiwakeJisho
        '
        Me.pnlShiwakeJisho.Controls.Add(Me.uclShiwakeJishoLabelNumber)
        Me.pnlShiwakeJisho.Controls.Add(Me.uclShiwakeJishoLabel)
        Me.pnlShiwakeJisho.Controls.Add(Me.uclShiwakeJisho)
        Me.pnlShiwakeJisho.Location = New System.Drawing.Point(0, 122)
        Me.pnlShiwakeJisho.Name = "pnlShiwakeJisho"
        Me.pnlShiwakeJisho.Size = New System.Drawing.Size(198, 36)
        Me.pnlShiwakeJisho.TabIndex = 185
        Me.pnlShiwakeJisho.Visible = False
        '
        'uclShiwakeJishoLabelNumber
        '
        Me.uclShiwakeJishoLabelNumber.LabelFont = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclShiwakeJishoLabelNumber.Location = New System.Drawing.Point(1, 17)
        Me.uclShiwakeJishoLabelNumber.Name = "uclShiwakeJishoLabelNumber"
        Me.uclShiwakeJishoLabelNumber.Size = New System.Drawing.Size(112, 20)
        Me.uclShiwakeJishoLabelNumber.TabIndex = 103
        Me.uclShiwakeJishoLabelNumber.TabStop = False
        Me.uclShiwakeJishoLabelNumber.Text = "伝票番号(↑↓)"
        '
        'uclShiwakeJishoLabel
        '
        Me.uclShiwakeJishoLabel.LabelFont = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclShiwakeJishoLabel.Location = New System.Drawing.Point(0, 0)
        Me.uclShiwakeJishoLabel.Name = "uclShiwakeJishoLabel"
        Me.uclShiwakeJishoLabel.Size = New System.Drawing.Size(112, 20)
        Me.uclShiwakeJishoLabel.TabIndex = 102
        Me.uclShiwakeJishoLabel.TabStop = False
        Me.uclShiwakeJishoLabel.Text = "仕訳辞書(SF2)"
        '
        'uclShiwakeJisho
        '
        Me.uclShiwakeJisho.BackColor = System.Drawing.SystemColors.Control
        Me.uclShiwakeJisho.DenpyoNumberNumbering = False
        Me.uclShiwakeJisho.DisabledBackColor = System.Drawing.SystemColors.Window
        Me.uclShiwakeJisho.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclShiwakeJisho.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclShiwakeJisho.IsShowGuide = True
        Me.uclShiwakeJisho.Location = New System.Drawing.Point(119, 0)
        Me.uclShiwakeJisho.Modified = False
        Me.uclShiwakeJisho.Name = "uclShiwakeJisho"
        Me.uclShiwakeJisho.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclShiwakeJisho.Size = New System.Drawing.Size(kariShohizeiKbnError, 35)
        Me.uclShiwakeJisho.TabIndex = 101
        Me.uclShiwakeJisho.TabStop = False
        '
        'lblCtrl
        '
        Appearance5.BackColor = System.Drawing.Color.SandyBrown
        Appearance5.TextHAlignAsString = "Left"
        Appearance5.TextVAlignAsString = "Top"
        Me.lblCtrl.Appearance = Appearance5
        Me.lblCtrl.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblCtrl.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCtrl.Location = New System.Drawing.Point(344, 67)
        Me.lblCtrl.Name = "lblCtrl"
        Me.lblCtrl.Padding = New System.Drawing.Size(5, 5)
        Me.lblCtrl.Size = New System.Drawing.Size(353, 137)
        Me.lblCtrl.TabIndex = 165
        Me.lblCtrl.Text = "≪ショートカットキー ガイド≫" & vbCrLf & " CTRL+F : 仕訳連続検索" & vbCrLf & " CTRL+D : 仕訳をメモリにコピー" & vbCrLf & " CTRL+Q : メモリにコピーした仕訳を引用" & vbCrLf & " CTRL+R : メモリにコピーした仕訳をクリア" & vbCrLf & " CTRL+K : 月次決算仕訳の変更" & vbCrLf & " CTRL+S : (摘要欄のみ)取引先情報の絞込"
        Me.lblCtrl.Visible = False
        '
        'frmZaiSwShiwakeInputBase
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Name = "frmZaiSwShiwakeInputBase"
        Me.Text = "frmZaiSwShiwakeInputBase"
        Me.pnlBaseArea.ResumeLayout(False)
        Me.pnlBaseGetsuji.ResumeLayout(False)
        Me.pnlBaseInput.ResumeLayout(False)
        Me.pnlImage.ResumeLayout(False)
        CType(Me.picImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.epdShohizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.epdKariSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.epdKashiSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiwakeMaisu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlUnderStatus.ResumeLayout(False)
        Me.pnlUnderStatus.PerformLayout()
        Me.pnlInfo.ResumeLayout(False)
        Me.pnlShiwakeStacker.ResumeLayout(False)
        Me.pnlShiwakeJisho.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblZeiGakuShiwakeAutoKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblZeikomiZeinukiChangeKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblRenzokuSearch As Framework.UI.JalnorexLabel
    Friend WithEvents uclInputBaseFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents lblInfo As Framework.UI.JalnorexLabel
    Friend WithEvents lblShiwakeStackerNumber As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblSelectDenpyoNumber As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclShiwakeStackerEditor As Zai.Fw.UI.ZaiFwSwShiwakeStackerTextEditor
    Friend WithEvents uclShiwakeJishoLabelNumber As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclShiwakeJishoLabel As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclShiwakeJisho As Zai.Fw.UI.ZaiFwSwTannitsuJishoTextEditor
    Friend WithEvents lblCtrl As Framework.UI.JalnorexLabel
End Class
