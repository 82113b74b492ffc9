Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway.ZaiMsshiwakejishoData
Imports Jalnorex.Ixvorio.Framework.Attribute

Partial Class frmZaiMsShiwakeJishoZaimu2Input
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeInputBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナにより必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim sheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiMsShiwakeJishoZaimu2Input))
        Me.txtTorihikiTekiyoNameFurigana = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtTorihikiTekiyoName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclTorihikiTekiyoNameFurigana = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclTorihikiTekiyoName = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlInputArea = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtInvoiceNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.btnClear = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.lblShohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtZeinukiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblAdditionalInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtShohizeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblKakuchoTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtShohizeigaku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwFreezableResultNumericEditor
        Me.txtKakuchoTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKashiSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKashiKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKashiZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKashiInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKashiBumon = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKariSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKariKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKariZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKariInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKariBumon = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblMeisaiNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclTekiyo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwTekiyoTextEditor
        Me.txtKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKashiHojoHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtKashiKamokuHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.linKari = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linKashi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblDisplayMeisaiNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.linTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.uclKashiKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwKamokuIDTextEditor
        Me.uclKashiBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwBumonIDTextEditor
        Me.uclKashiZeiritsuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwZeiRitsuKbnTextEditor
        Me.uclKashiHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwHojoIDTextEditor
        Me.uclKashiKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwKazeiKbnTextEditor
        Me.uclKashiInputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwInputKbnTextEditor
        Me.uclKariBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwBumonIDTextEditor
        Me.uclKariInputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwInputKbnTextEditor
        Me.uclKariKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwKazeiKbnTextEditor
        Me.uclKariZeiritsuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwZeiRitsuKbnTextEditor
        Me.uclKariHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwHojoIDTextEditor
        Me.uclKariKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwKamokuIDTextEditor
        Me.lblKari = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKariKamokuHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblKashi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKariHojoHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclKariSeikyuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwSeikyuKbnTextEditor
        Me.uclKashiSeikyuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwSeikyuKbnTextEditor
        Me.dgdShiwakeJishoMeisai = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
        Me.vsbDenpyoIchiran = New Jalnorex.Ixvorio.Framework.UI.JalnorexScrollBar
        Me.btnGyoAffirmation = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.uclJishoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.lblBaseUserArea = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtJishoCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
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
        CType(Me.txtTorihikiTekiyoNameFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTorihikiTekiyoName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInputArea.SuspendLayout()
        CType(Me.txtInvoiceNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeinukiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohizeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohizeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKakuchoTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKashiHojoHyojiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKashiKamokuHyojiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariKamokuHyojiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariHojoHyojiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdShiwakeJishoMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vsbDenpyoIchiran, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJishoCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.Size = New System.Drawing.Size(1016, 36)
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Location = New System.Drawing.Point(0, 672)
        Me.staBaseStatusBar.Size = New System.Drawing.Size(1016, 24)
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認"
        Me.uclBaseFunction.F11KeyText = ""
        Me.uclBaseFunction.F7KeyText = Me.F7KeyDisp
        Me.uclBaseFunction.F8KeyText = Me.F8KeyDisp
        Me.uclBaseFunction.F9KeyText = Me.F9KeyDisp
        Me.uclBaseFunction.Location = New System.Drawing.Point(0, 634)
        Me.uclBaseFunction.SF10KeyText = ""
        Me.uclBaseFunction.SF2KeyText = ""
        Me.uclBaseFunction.SF3KeyText = ""
        Me.uclBaseFunction.SF5KeyText = ""
        Me.uclBaseFunction.SF6KeyText = ""
        Me.uclBaseFunction.SF7KeyText = Me.SF7KeyDisp
        Me.uclBaseFunction.Size = New System.Drawing.Size(1016, 38)
        '
        'pnlBaseArea
        '
        Me.pnlBaseArea.Location = New System.Drawing.Point(0, 44)
        Me.pnlBaseArea.Size = New System.Drawing.Size(1014, 397)
        '
        'pnlBaseList
        '
        Me.pnlBaseList.Controls.Add(Me.vsbDenpyoIchiran)
        Me.pnlBaseList.Controls.Add(Me.dgdShiwakeJishoMeisai)
        Me.pnlBaseList.Location = New System.Drawing.Point(0, 268)
        Me.pnlBaseList.Size = New System.Drawing.Size(1014, 129)
        '
        'splBaseImplantGuide
        '
        Me.splBaseImplantGuide.Location = New System.Drawing.Point(0, 264)
        '
        'pnlBaseImplantGuide
        '
        Me.pnlBaseImplantGuide.Padding = New System.Windows.Forms.Padding(11, 2, 11, 1)
        Me.pnlBaseImplantGuide.Size = New System.Drawing.Size(1014, 264)
        '
        'pnlBaseUserArea
        '
        Me.pnlBaseUserArea.Controls.Add(Me.txtJishoCode)
        Me.pnlBaseUserArea.Controls.Add(Me.uclJishoCode)
        Me.pnlBaseUserArea.Controls.Add(Me.txtTorihikiTekiyoNameFurigana)
        Me.pnlBaseUserArea.Controls.Add(Me.txtTorihikiTekiyoName)
        Me.pnlBaseUserArea.Controls.Add(Me.uclTorihikiTekiyoNameFurigana)
        Me.pnlBaseUserArea.Controls.Add(Me.uclTorihikiTekiyoName)
        Me.pnlBaseUserArea.Controls.Add(Me.lblBaseUserArea)
        Me.pnlBaseUserArea.Location = New System.Drawing.Point(0, 0)
        Me.pnlBaseUserArea.Size = New System.Drawing.Size(1014, 44)
        Me.pnlBaseUserArea.TabIndex = 0
        '
        'GetsujiSelector1
        '
        Me.GetsujiSelector1.Button01DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.[Default]
        Me.GetsujiSelector1.Button02DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.[Default]
        Me.GetsujiSelector1.Button03DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.[Default]
        Me.GetsujiSelector1.Button04DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.[Default]
        Me.GetsujiSelector1.Button05DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.[Default]
        Me.GetsujiSelector1.Button06DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.[Default]
        Me.GetsujiSelector1.Button07DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.[Default]
        Me.GetsujiSelector1.Button08DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.[Default]
        Me.GetsujiSelector1.Button09DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.[Default]
        Me.GetsujiSelector1.Button10DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.[Default]
        Me.GetsujiSelector1.Button11DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.[Default]
        Me.GetsujiSelector1.Button12DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.[Default]
        Me.GetsujiSelector1.Button13DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.[Default]
        Me.GetsujiSelector1.Button14DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.[Default]
        Me.GetsujiSelector1.Button15DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.[Default]
        Me.GetsujiSelector1.Button16DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.[Default]
        '
        'pnlBaseInput
        '
        Me.pnlBaseInput.Controls.Add(Me.btnGyoAffirmation)
        Me.pnlBaseInput.Controls.Add(Me.pnlInputArea)
        Me.pnlBaseInput.Location = New System.Drawing.Point(0, 441)
        Me.pnlBaseInput.TabIndex = 1
        Me.pnlBaseInput.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.pnlInputArea, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.btnGyoAffirmation, 0)
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 26
        Me.btnBaseAffirmation.TabStop = False
        '
        'pnlImage
        '
        Me.pnlImage.Size = New System.Drawing.Size(15, 19)
        '
        'picImage
        '
        Me.picImage.Size = New System.Drawing.Size(9, 13)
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
        'txtTorihikiTekiyoNameFurigana
        '
        Me.txtTorihikiTekiyoNameFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTorihikiTekiyoNameFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikiTekiyoNameFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtTorihikiTekiyoNameFurigana.Location = New System.Drawing.Point(712, 12)
        Me.txtTorihikiTekiyoNameFurigana.MaxLength = 10
        Me.txtTorihikiTekiyoNameFurigana.Name = "txtTorihikiTekiyoNameFurigana"
        Me.txtTorihikiTekiyoNameFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtTorihikiTekiyoNameFurigana.Size = New System.Drawing.Size(88, 20)
        Me.txtTorihikiTekiyoNameFurigana.TabIndex = 2
        Me.txtTorihikiTekiyoNameFurigana.TabStop = False
        Me.txtTorihikiTekiyoNameFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtTorihikiTekiyoName
        '
        Me.txtTorihikiTekiyoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTorihikiTekiyoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikiTekiyoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTorihikiTekiyoName.Location = New System.Drawing.Point(296, 12)
        Me.txtTorihikiTekiyoName.MaxLength = 36
        Me.txtTorihikiTekiyoName.Name = "txtTorihikiTekiyoName"
        Me.txtTorihikiTekiyoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtTorihikiTekiyoName.Size = New System.Drawing.Size(296, 20)
        Me.txtTorihikiTekiyoName.TabIndex = 1
        Me.txtTorihikiTekiyoName.TabStop = False
        Me.txtTorihikiTekiyoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclTorihikiTekiyoNameFurigana
        '
        Me.uclTorihikiTekiyoNameFurigana.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uclTorihikiTekiyoNameFurigana.ForeColor = System.Drawing.Color.White
        Me.uclTorihikiTekiyoNameFurigana.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTorihikiTekiyoNameFurigana.Location = New System.Drawing.Point(600, 12)
        Me.uclTorihikiTekiyoNameFurigana.Name = "uclTorihikiTekiyoNameFurigana"
        Me.uclTorihikiTekiyoNameFurigana.Size = New System.Drawing.Size(104, 20)
        Me.uclTorihikiTekiyoNameFurigana.TabIndex = 71
        Me.uclTorihikiTekiyoNameFurigana.TabStop = False
        Me.uclTorihikiTekiyoNameFurigana.Text = "フリガナ"
        '
        'uclTorihikiTekiyoName
        '
        Me.uclTorihikiTekiyoName.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uclTorihikiTekiyoName.ForeColor = System.Drawing.Color.White
        Me.uclTorihikiTekiyoName.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTorihikiTekiyoName.Location = New System.Drawing.Point(168, 12)
        Me.uclTorihikiTekiyoName.Name = "uclTorihikiTekiyoName"
        Me.uclTorihikiTekiyoName.Size = New System.Drawing.Size(120, 20)
        Me.uclTorihikiTekiyoName.TabIndex = 70
        Me.uclTorihikiTekiyoName.TabStop = False
        Me.uclTorihikiTekiyoName.Text = "仕訳辞書名"
        '
        'pnlInputArea
        '
        Me.pnlInputArea.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlInputArea.BackColor = System.Drawing.SystemColors.Control
        Me.pnlInputArea.Controls.Add(Me.txtInvoiceNumber)
        Me.pnlInputArea.Controls.Add(Me.btnClear)
        Me.pnlInputArea.Controls.Add(Me.lblShohizeigaku)
        Me.pnlInputArea.Controls.Add(Me.txtZeinukiKingaku)
        Me.pnlInputArea.Controls.Add(Me.lblAdditionalInfo)
        Me.pnlInputArea.Controls.Add(Me.txtShohizeiKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKakuchoTekiyo)
        Me.pnlInputArea.Controls.Add(Me.txtShohizeigaku)
        Me.pnlInputArea.Controls.Add(Me.txtKakuchoTekiyo)
        Me.pnlInputArea.Controls.Add(Me.lblTekiyo)
        Me.pnlInputArea.Controls.Add(Me.lblKingaku)
        Me.pnlInputArea.Controls.Add(Me.lblKashiSeikyuKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKashiKazeiKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKashiZeiritsuKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKashiInputKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKashiBumon)
        Me.pnlInputArea.Controls.Add(Me.lblKariSeikyuKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKariKazeiKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKariZeiritsuKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKariInputKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKariBumon)
        Me.pnlInputArea.Controls.Add(Me.lblMeisaiNumber)
        Me.pnlInputArea.Controls.Add(Me.uclTekiyo)
        Me.pnlInputArea.Controls.Add(Me.txtKingaku)
        Me.pnlInputArea.Controls.Add(Me.txtKashiHojoHyojiName)
        Me.pnlInputArea.Controls.Add(Me.txtKashiKamokuHyojiName)
        Me.pnlInputArea.Controls.Add(Me.linKari)
        Me.pnlInputArea.Controls.Add(Me.linKashi)
        Me.pnlInputArea.Controls.Add(Me.lblDisplayMeisaiNumber)
        Me.pnlInputArea.Controls.Add(Me.linTekiyo)
        Me.pnlInputArea.Controls.Add(Me.uclKashiKamokuCode)
        Me.pnlInputArea.Controls.Add(Me.uclKashiBumonCode)
        Me.pnlInputArea.Controls.Add(Me.uclKashiZeiritsuKbn)
        Me.pnlInputArea.Controls.Add(Me.uclKashiHojoCode)
        Me.pnlInputArea.Controls.Add(Me.uclKashiKazeiKbn)
        Me.pnlInputArea.Controls.Add(Me.uclKashiInputKbn)
        Me.pnlInputArea.Controls.Add(Me.uclKariBumonCode)
        Me.pnlInputArea.Controls.Add(Me.uclKariInputKbn)
        Me.pnlInputArea.Controls.Add(Me.uclKariKazeiKbn)
        Me.pnlInputArea.Controls.Add(Me.uclKariZeiritsuKbn)
        Me.pnlInputArea.Controls.Add(Me.uclKariHojoCode)
        Me.pnlInputArea.Controls.Add(Me.uclKariKamokuCode)
        Me.pnlInputArea.Controls.Add(Me.lblKari)
        Me.pnlInputArea.Controls.Add(Me.txtKariKamokuHyojiName)
        Me.pnlInputArea.Controls.Add(Me.lblKashi)
        Me.pnlInputArea.Controls.Add(Me.txtKariHojoHyojiName)
        Me.pnlInputArea.Controls.Add(Me.uclKariSeikyuKbn)
        Me.pnlInputArea.Controls.Add(Me.uclKashiSeikyuKbn)
        Me.pnlInputArea.Location = New System.Drawing.Point(56, 4)
        Me.pnlInputArea.Name = "pnlInputArea"
        Me.pnlInputArea.Size = New System.Drawing.Size(908, 117)
        Me.pnlInputArea.TabIndex = 2
        '
        'txtInvoiceNumber
        '
        Me.txtInvoiceNumber.BackColor = System.Drawing.Color.Lavender
        Me.txtInvoiceNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtInvoiceNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtInvoiceNumber.Location = New System.Drawing.Point(734, 94)
        Me.txtInvoiceNumber.Name = "txtInvoiceNumber"
        Me.txtInvoiceNumber.ReadOnly = True
        Me.txtInvoiceNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtInvoiceNumber.Size = New System.Drawing.Size(116, 23)
        Me.txtInvoiceNumber.TabIndex = 96
        Me.txtInvoiceNumber.TabStop = False
        Me.txtInvoiceNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtInvoiceNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'btnClear
        '
        Me.btnClear.AcceptsFocus = False
        Me.btnClear.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnClear.Location = New System.Drawing.Point(851, 95)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(55, 21)
        Me.btnClear.TabIndex = 95
        Me.btnClear.TabStop = False
        Me.btnClear.Text = "クリア"
        Me.btnClear.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblShohizeigaku
        '
        appearance1.ForeColor = System.Drawing.Color.White
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblShohizeigaku.Appearance = appearance1
        Me.lblShohizeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblShohizeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShohizeigaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizeigaku.Location = New System.Drawing.Point(475, 28)
        Me.lblShohizeigaku.Name = "lblShohizeigaku"
        Me.lblShohizeigaku.Size = New System.Drawing.Size(140, 23)
        Me.lblShohizeigaku.TabIndex = 93
        Me.lblShohizeigaku.Text = "消費税額"
        '
        'txtZeinukiKingaku
        '
        Me.txtZeinukiKingaku.BackColor = System.Drawing.Color.Lavender
        Me.txtZeinukiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeinukiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtZeinukiKingaku.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtZeinukiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeinukiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtZeinukiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeinukiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeinukiKingaku.IsUseTenKeyDecimalReplace = True
        Me.txtZeinukiKingaku.Location = New System.Drawing.Point(475, 77)
        Me.txtZeinukiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeinukiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeinukiKingaku.Name = "txtZeinukiKingaku"
        Me.txtZeinukiKingaku.ReadOnly = True
        Me.txtZeinukiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CurrencySignTextEditTopDepositSlipWithoutDate, GrapeCity.Win.Input.KeyActions.CurrencySignTextEditBottomDepositSlipWithoutDate, GrapeCity.Win.Input.KeyActions.TotalSignAdding, GrapeCity.Win.Input.KeyActions.TotalSignRemoving, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtZeinukiKingaku.Size = New System.Drawing.Size(140, 18)
        Me.txtZeinukiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtZeinukiKingaku.TabIndex = 20
        Me.txtZeinukiKingaku.TabStop = False
        Me.txtZeinukiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeinukiKingaku.Value = Nothing
        Me.txtZeinukiKingaku.Visible = False
        '
        'lblAdditionalInfo
        '
        appearance2.ForeColor = System.Drawing.Color.White
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblAdditionalInfo.Appearance = appearance2
        Me.lblAdditionalInfo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdditionalInfo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAdditionalInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAdditionalInfo.Location = New System.Drawing.Point(734, 28)
        Me.lblAdditionalInfo.Name = "lblAdditionalInfo"
        Me.lblAdditionalInfo.Size = New System.Drawing.Size(174, 23)
        Me.lblAdditionalInfo.TabIndex = 92
        Me.lblAdditionalInfo.Text = "登録(法人)番号"
        '
        'txtShohizeiKbn
        '
        Me.txtShohizeiKbn.BackColor = System.Drawing.Color.Lavender
        Me.txtShohizeiKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShohizeiKbn.Location = New System.Drawing.Point(475, 94)
        Me.txtShohizeiKbn.Name = "txtShohizeiKbn"
        Me.txtShohizeiKbn.ReadOnly = True
        Me.txtShohizeiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtShohizeiKbn.Size = New System.Drawing.Size(21, 23)
        Me.txtShohizeiKbn.TabIndex = 21
        Me.txtShohizeiKbn.TabStop = False
        Me.txtShohizeiKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtShohizeiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblKakuchoTekiyo
        '
        appearance3.ForeColor = System.Drawing.Color.White
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblKakuchoTekiyo.Appearance = appearance3
        Me.lblKakuchoTekiyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKakuchoTekiyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKakuchoTekiyo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuchoTekiyo.Location = New System.Drawing.Point(614, 28)
        Me.lblKakuchoTekiyo.Name = "lblKakuchoTekiyo"
        Me.lblKakuchoTekiyo.Size = New System.Drawing.Size(121, 23)
        Me.lblKakuchoTekiyo.TabIndex = 55
        Me.lblKakuchoTekiyo.Text = "帳簿のみ保存の特例"
        '
        'txtShohizeigaku
        '
        Me.txtShohizeigaku.BackColor = System.Drawing.Color.Lavender
        Me.txtShohizeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohizeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShohizeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###", "", "", "-", "", "", "")
        Me.txtShohizeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShohizeigaku.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,###", "", "", "-", "", "0", "")
        Me.txtShohizeigaku.Location = New System.Drawing.Point(495, 94)
        Me.txtShohizeigaku.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.txtShohizeigaku.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147483648})
        Me.txtShohizeigaku.Name = "txtShohizeigaku"
        Me.txtShohizeigaku.ReadOnly = True
        Me.txtShohizeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CurrencySignTextEditTopDepositSlipWithoutDate, GrapeCity.Win.Input.KeyActions.CurrencySignTextEditBottomDepositSlipWithoutDate, GrapeCity.Win.Input.KeyActions.TotalSignAdding, GrapeCity.Win.Input.KeyActions.TotalSignRemoving, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtShohizeigaku.Size = New System.Drawing.Size(120, 23)
        Me.txtShohizeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeigaku.TabIndex = 22
        Me.txtShohizeigaku.TabStop = False
        Me.txtShohizeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShohizeigaku.Value = Nothing
        '
        'txtKakuchoTekiyo
        '
        Me.txtKakuchoTekiyo.BackColor = System.Drawing.Color.Lavender
        Me.txtKakuchoTekiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuchoTekiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuchoTekiyo.Location = New System.Drawing.Point(614, 94)
        Me.txtKakuchoTekiyo.Name = "txtKakuchoTekiyo"
        Me.txtKakuchoTekiyo.ReadOnly = True
        Me.txtKakuchoTekiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKakuchoTekiyo.Size = New System.Drawing.Size(121, 23)
        Me.txtKakuchoTekiyo.TabIndex = 24
        Me.txtKakuchoTekiyo.TabStop = False
        Me.txtKakuchoTekiyo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtKakuchoTekiyo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblTekiyo
        '
        appearance4.ForeColor = System.Drawing.Color.White
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblTekiyo.Appearance = appearance4
        Me.lblTekiyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTekiyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTekiyo.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyo.Location = New System.Drawing.Point(614, 0)
        Me.lblTekiyo.Name = "lblTekiyo"
        Me.lblTekiyo.Size = New System.Drawing.Size(294, 29)
        Me.lblTekiyo.TabIndex = 16
        Me.lblTekiyo.Text = "摘             要"
        '
        'lblKingaku
        '
        appearance5.ForeColor = System.Drawing.Color.White
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblKingaku.Appearance = appearance5
        Me.lblKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKingaku.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku.Location = New System.Drawing.Point(475, 0)
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Size = New System.Drawing.Size(140, 29)
        Me.lblKingaku.TabIndex = 15
        Me.lblKingaku.Text = "金   額"
        '
        'lblKashiSeikyuKbn
        '
        appearance6.ForeColor = System.Drawing.Color.White
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblKashiSeikyuKbn.Appearance = appearance6
        Me.lblKashiSeikyuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashiSeikyuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashiSeikyuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiSeikyuKbn.Location = New System.Drawing.Point(436, 28)
        Me.lblKashiSeikyuKbn.Name = "lblKashiSeikyuKbn"
        Me.lblKashiSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKashiSeikyuKbn.TabIndex = 14
        Me.lblKashiSeikyuKbn.Text = "請求"
        '
        'lblKashiKazeiKbn
        '
        appearance7.ForeColor = System.Drawing.Color.White
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblKashiKazeiKbn.Appearance = appearance7
        Me.lblKashiKazeiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashiKazeiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashiKazeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiKazeiKbn.Location = New System.Drawing.Point(397, 28)
        Me.lblKashiKazeiKbn.Name = "lblKashiKazeiKbn"
        Me.lblKashiKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKashiKazeiKbn.TabIndex = 13
        Me.lblKashiKazeiKbn.Text = "課区"
        '
        'lblKashiZeiritsuKbn
        '
        appearance8.ForeColor = System.Drawing.Color.White
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblKashiZeiritsuKbn.Appearance = appearance8
        Me.lblKashiZeiritsuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashiZeiritsuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashiZeiritsuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiZeiritsuKbn.Location = New System.Drawing.Point(342, 28)
        Me.lblKashiZeiritsuKbn.Name = "lblKashiZeiritsuKbn"
        Me.lblKashiZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.lblKashiZeiritsuKbn.TabIndex = 12
        Me.lblKashiZeiritsuKbn.Text = "税率"
        '
        'lblKashiInputKbn
        '
        appearance9.ForeColor = System.Drawing.Color.White
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblKashiInputKbn.Appearance = appearance9
        Me.lblKashiInputKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashiInputKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashiInputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiInputKbn.Location = New System.Drawing.Point(303, 28)
        Me.lblKashiInputKbn.Name = "lblKashiInputKbn"
        Me.lblKashiInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKashiInputKbn.TabIndex = 11
        Me.lblKashiInputKbn.Text = "入力"
        '
        'lblKashiBumon
        '
        appearance10.ForeColor = System.Drawing.Color.White
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblKashiBumon.Appearance = appearance10
        Me.lblKashiBumon.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashiBumon.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashiBumon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiBumon.Location = New System.Drawing.Point(264, 28)
        Me.lblKashiBumon.Name = "lblKashiBumon"
        Me.lblKashiBumon.Size = New System.Drawing.Size(40, 23)
        Me.lblKashiBumon.TabIndex = 10
        Me.lblKashiBumon.Text = "ｺｰﾄﾞ"
        '
        'lblKariSeikyuKbn
        '
        appearance11.ForeColor = System.Drawing.Color.White
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblKariSeikyuKbn.Appearance = appearance11
        Me.lblKariSeikyuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKariSeikyuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKariSeikyuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariSeikyuKbn.Location = New System.Drawing.Point(225, 28)
        Me.lblKariSeikyuKbn.Name = "lblKariSeikyuKbn"
        Me.lblKariSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKariSeikyuKbn.TabIndex = 8
        Me.lblKariSeikyuKbn.Text = "請求"
        '
        'lblKariKazeiKbn
        '
        appearance12.ForeColor = System.Drawing.Color.White
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Middle"
        Me.lblKariKazeiKbn.Appearance = appearance12
        Me.lblKariKazeiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKariKazeiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKariKazeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariKazeiKbn.Location = New System.Drawing.Point(186, 28)
        Me.lblKariKazeiKbn.Name = "lblKariKazeiKbn"
        Me.lblKariKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKariKazeiKbn.TabIndex = 7
        Me.lblKariKazeiKbn.Text = "課区"
        '
        'lblKariZeiritsuKbn
        '
        appearance13.ForeColor = System.Drawing.Color.White
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblKariZeiritsuKbn.Appearance = appearance13
        Me.lblKariZeiritsuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKariZeiritsuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKariZeiritsuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariZeiritsuKbn.Location = New System.Drawing.Point(131, 28)
        Me.lblKariZeiritsuKbn.Name = "lblKariZeiritsuKbn"
        Me.lblKariZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.lblKariZeiritsuKbn.TabIndex = 6
        Me.lblKariZeiritsuKbn.Text = "税率"
        '
        'lblKariInputKbn
        '
        appearance14.ForeColor = System.Drawing.Color.White
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Middle"
        Me.lblKariInputKbn.Appearance = appearance14
        Me.lblKariInputKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKariInputKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKariInputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariInputKbn.Location = New System.Drawing.Point(92, 28)
        Me.lblKariInputKbn.Name = "lblKariInputKbn"
        Me.lblKariInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKariInputKbn.TabIndex = 5
        Me.lblKariInputKbn.Text = "入力"
        '
        'lblKariBumon
        '
        appearance15.ForeColor = System.Drawing.Color.White
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblKariBumon.Appearance = appearance15
        Me.lblKariBumon.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKariBumon.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKariBumon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariBumon.Location = New System.Drawing.Point(53, 28)
        Me.lblKariBumon.Name = "lblKariBumon"
        Me.lblKariBumon.Size = New System.Drawing.Size(40, 23)
        Me.lblKariBumon.TabIndex = 4
        Me.lblKariBumon.Text = "ｺｰﾄﾞ"
        '
        'lblMeisaiNumber
        '
        appearance16.ForeColor = System.Drawing.Color.White
        appearance16.TextHAlignAsString = "Center"
        appearance16.TextVAlignAsString = "Middle"
        Me.lblMeisaiNumber.Appearance = appearance16
        Me.lblMeisaiNumber.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblMeisaiNumber.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMeisaiNumber.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiNumber.Location = New System.Drawing.Point(0, 0)
        Me.lblMeisaiNumber.Name = "lblMeisaiNumber"
        Me.lblMeisaiNumber.Size = New System.Drawing.Size(54, 51)
        Me.lblMeisaiNumber.TabIndex = 0
        Me.lblMeisaiNumber.Text = "No."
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
        Me.uclTekiyo.Location = New System.Drawing.Point(614, 50)
        Me.uclTekiyo.MaeTekiyo = ""
        Me.uclTekiyo.Modified = False
        Me.uclTekiyo.Name = "uclTekiyo"
        Me.uclTekiyo.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclTekiyo.Size = New System.Drawing.Size(294, 45)
        Me.uclTekiyo.TabIndex = 23
        '
        'txtKingaku
        '
        Me.txtKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingaku.IsUseTenKeyDecimalReplace = True
        Me.txtKingaku.Location = New System.Drawing.Point(475, 50)
        Me.txtKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku.Name = "txtKingaku"
        Me.txtKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CurrencySignTextEditTopDepositSlipWithoutDate, GrapeCity.Win.Input.KeyActions.CurrencySignTextEditBottomDepositSlipWithoutDate, GrapeCity.Win.Input.KeyActions.TotalSignAdding, GrapeCity.Win.Input.KeyActions.TotalSignRemoving, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKingaku.Size = New System.Drawing.Size(140, 45)
        Me.txtKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku.TabIndex = 19
        Me.txtKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku.Value = Nothing
        '
        'txtKashiHojoHyojiName
        '
        Me.txtKashiHojoHyojiName.BackColor = System.Drawing.Color.Lavender
        Me.txtKashiHojoHyojiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKashiHojoHyojiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiHojoHyojiName.Location = New System.Drawing.Point(303, 72)
        Me.txtKashiHojoHyojiName.Name = "txtKashiHojoHyojiName"
        Me.txtKashiHojoHyojiName.ReadOnly = True
        Me.txtKashiHojoHyojiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKashiHojoHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.txtKashiHojoHyojiName.TabIndex = 13
        Me.txtKashiHojoHyojiName.TabStop = False
        '
        'txtKashiKamokuHyojiName
        '
        Me.txtKashiKamokuHyojiName.BackColor = System.Drawing.Color.Lavender
        Me.txtKashiKamokuHyojiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKashiKamokuHyojiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiKamokuHyojiName.Location = New System.Drawing.Point(303, 50)
        Me.txtKashiKamokuHyojiName.Name = "txtKashiKamokuHyojiName"
        Me.txtKashiKamokuHyojiName.ReadOnly = True
        Me.txtKashiKamokuHyojiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKashiKamokuHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.txtKashiKamokuHyojiName.TabIndex = 11
        Me.txtKashiKamokuHyojiName.TabStop = False
        '
        'linKari
        '
        Me.linKari.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linKari.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linKari.Location = New System.Drawing.Point(92, 50)
        Me.linKari.Name = "linKari"
        Me.linKari.Size = New System.Drawing.Size(1, 45)
        Me.linKari.TabIndex = 87
        Me.linKari.TabStop = False
        '
        'linKashi
        '
        Me.linKashi.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linKashi.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linKashi.Location = New System.Drawing.Point(303, 50)
        Me.linKashi.Name = "linKashi"
        Me.linKashi.Size = New System.Drawing.Size(1, 45)
        Me.linKashi.TabIndex = 86
        Me.linKashi.TabStop = False
        '
        'lblDisplayMeisaiNumber
        '
        appearance17.BorderColor = System.Drawing.Color.SteelBlue
        appearance17.TextHAlignAsString = "Right"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblDisplayMeisaiNumber.Appearance = appearance17
        Me.lblDisplayMeisaiNumber.BackColorInternal = System.Drawing.Color.Lavender
        Me.lblDisplayMeisaiNumber.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDisplayMeisaiNumber.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDisplayMeisaiNumber.Location = New System.Drawing.Point(0, 50)
        Me.lblDisplayMeisaiNumber.Name = "lblDisplayMeisaiNumber"
        Me.lblDisplayMeisaiNumber.Size = New System.Drawing.Size(54, 67)
        Me.lblDisplayMeisaiNumber.TabIndex = 0
        '
        'linTekiyo
        '
        Me.linTekiyo.BackColor = System.Drawing.SystemColors.Control
        Me.linTekiyo.LineColor = System.Drawing.Color.SteelBlue
        Me.linTekiyo.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linTekiyo.Location = New System.Drawing.Point(614, 94)
        Me.linTekiyo.Name = "linTekiyo"
        Me.linTekiyo.Size = New System.Drawing.Size(294, 23)
        Me.linTekiyo.TabIndex = 82
        Me.linTekiyo.TabStop = False
        '
        'uclKashiKamokuCode
        '
        Me.uclKashiKamokuCode.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKashiKamokuCode.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKashiKamokuCode.IsShowGuide = True
        Me.uclKashiKamokuCode.Location = New System.Drawing.Point(264, 50)
        Me.uclKashiKamokuCode.Modified = False
        Me.uclKashiKamokuCode.Name = "uclKashiKamokuCode"
        Me.uclKashiKamokuCode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKashiKamokuCode.Size = New System.Drawing.Size(40, 23)
        Me.uclKashiKamokuCode.TabIndex = 10
        '
        'uclKashiBumonCode
        '
        Me.uclKashiBumonCode.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKashiBumonCode.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKashiBumonCode.IsShowGuide = True
        Me.uclKashiBumonCode.Location = New System.Drawing.Point(264, 94)
        Me.uclKashiBumonCode.Modified = False
        Me.uclKashiBumonCode.Name = "uclKashiBumonCode"
        Me.uclKashiBumonCode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKashiBumonCode.Size = New System.Drawing.Size(40, 23)
        Me.uclKashiBumonCode.TabIndex = 14
        '
        'uclKashiZeiritsuKbn
        '
        Me.uclKashiZeiritsuKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclKashiZeiritsuKbn.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKashiZeiritsuKbn.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKashiZeiritsuKbn.IsShowGuide = True
        Me.uclKashiZeiritsuKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKashiZeiritsuKbn.Location = New System.Drawing.Point(342, 94)
        Me.uclKashiZeiritsuKbn.Modified = False
        Me.uclKashiZeiritsuKbn.Name = "uclKashiZeiritsuKbn"
        Me.uclKashiZeiritsuKbn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKashiZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.uclKashiZeiritsuKbn.TabIndex = 16
        Me.uclKashiZeiritsuKbn.TextFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'uclKashiHojoCode
        '
        Me.uclKashiHojoCode.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKashiHojoCode.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKashiHojoCode.IsShowGuide = True
        Me.uclKashiHojoCode.Location = New System.Drawing.Point(264, 72)
        Me.uclKashiHojoCode.Modified = False
        Me.uclKashiHojoCode.Name = "uclKashiHojoCode"
        Me.uclKashiHojoCode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKashiHojoCode.Size = New System.Drawing.Size(40, 23)
        Me.uclKashiHojoCode.TabIndex = 12
        '
        'uclKashiKazeiKbn
        '
        Me.uclKashiKazeiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclKashiKazeiKbn.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKashiKazeiKbn.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKashiKazeiKbn.IsShowGuide = True
        Me.uclKashiKazeiKbn.Location = New System.Drawing.Point(397, 94)
        Me.uclKashiKazeiKbn.Modified = False
        Me.uclKashiKazeiKbn.Name = "uclKashiKazeiKbn"
        Me.uclKashiKazeiKbn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKashiKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.uclKashiKazeiKbn.TabIndex = 17
        '
        'uclKashiInputKbn
        '
        Me.uclKashiInputKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclKashiInputKbn.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKashiInputKbn.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKashiInputKbn.IsShowGuide = True
        Me.uclKashiInputKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKashiInputKbn.Location = New System.Drawing.Point(303, 94)
        Me.uclKashiInputKbn.Modified = False
        Me.uclKashiInputKbn.Name = "uclKashiInputKbn"
        Me.uclKashiInputKbn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKashiInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.uclKashiInputKbn.TabIndex = 15
        Me.uclKashiInputKbn.TextFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'uclKariBumonCode
        '
        Me.uclKariBumonCode.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKariBumonCode.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKariBumonCode.IsShowGuide = True
        Me.uclKariBumonCode.Location = New System.Drawing.Point(53, 94)
        Me.uclKariBumonCode.Modified = False
        Me.uclKariBumonCode.Name = "uclKariBumonCode"
        Me.uclKariBumonCode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKariBumonCode.Size = New System.Drawing.Size(40, 23)
        Me.uclKariBumonCode.TabIndex = 5
        '
        'uclKariInputKbn
        '
        Me.uclKariInputKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclKariInputKbn.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKariInputKbn.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKariInputKbn.IsShowGuide = True
        Me.uclKariInputKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKariInputKbn.Location = New System.Drawing.Point(92, 94)
        Me.uclKariInputKbn.Modified = False
        Me.uclKariInputKbn.Name = "uclKariInputKbn"
        Me.uclKariInputKbn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKariInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.uclKariInputKbn.TabIndex = 6
        Me.uclKariInputKbn.TextFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'uclKariKazeiKbn
        '
        Me.uclKariKazeiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclKariKazeiKbn.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKariKazeiKbn.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKariKazeiKbn.IsShowGuide = True
        Me.uclKariKazeiKbn.Location = New System.Drawing.Point(186, 94)
        Me.uclKariKazeiKbn.Modified = False
        Me.uclKariKazeiKbn.Name = "uclKariKazeiKbn"
        Me.uclKariKazeiKbn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKariKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.uclKariKazeiKbn.TabIndex = 8
        '
        'uclKariZeiritsuKbn
        '
        Me.uclKariZeiritsuKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclKariZeiritsuKbn.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKariZeiritsuKbn.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKariZeiritsuKbn.IsShowGuide = True
        Me.uclKariZeiritsuKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKariZeiritsuKbn.Location = New System.Drawing.Point(131, 94)
        Me.uclKariZeiritsuKbn.Modified = False
        Me.uclKariZeiritsuKbn.Name = "uclKariZeiritsuKbn"
        Me.uclKariZeiritsuKbn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKariZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.uclKariZeiritsuKbn.TabIndex = 7
        Me.uclKariZeiritsuKbn.TextFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'uclKariHojoCode
        '
        Me.uclKariHojoCode.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKariHojoCode.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKariHojoCode.IsShowGuide = True
        Me.uclKariHojoCode.Location = New System.Drawing.Point(53, 72)
        Me.uclKariHojoCode.Modified = False
        Me.uclKariHojoCode.Name = "uclKariHojoCode"
        Me.uclKariHojoCode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKariHojoCode.Size = New System.Drawing.Size(40, 23)
        Me.uclKariHojoCode.TabIndex = 3
        '
        'uclKariKamokuCode
        '
        Me.uclKariKamokuCode.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKariKamokuCode.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKariKamokuCode.IsShowGuide = True
        Me.uclKariKamokuCode.Location = New System.Drawing.Point(53, 50)
        Me.uclKariKamokuCode.Modified = False
        Me.uclKariKamokuCode.Name = "uclKariKamokuCode"
        Me.uclKariKamokuCode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKariKamokuCode.Size = New System.Drawing.Size(40, 23)
        Me.uclKariKamokuCode.TabIndex = 1
        '
        'lblKari
        '
        appearance18.ForeColor = System.Drawing.Color.White
        appearance18.TextHAlignAsString = "Center"
        appearance18.TextVAlignAsString = "Middle"
        Me.lblKari.Appearance = appearance18
        Me.lblKari.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKari.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKari.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKari.Location = New System.Drawing.Point(53, 0)
        Me.lblKari.Name = "lblKari"
        Me.lblKari.Size = New System.Drawing.Size(212, 29)
        Me.lblKari.TabIndex = 3
        Me.lblKari.Text = "借　　　方"
        '
        'txtKariKamokuHyojiName
        '
        Me.txtKariKamokuHyojiName.BackColor = System.Drawing.Color.Lavender
        Me.txtKariKamokuHyojiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKariKamokuHyojiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariKamokuHyojiName.Location = New System.Drawing.Point(92, 50)
        Me.txtKariKamokuHyojiName.Name = "txtKariKamokuHyojiName"
        Me.txtKariKamokuHyojiName.ReadOnly = True
        Me.txtKariKamokuHyojiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKariKamokuHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.txtKariKamokuHyojiName.TabIndex = 2
        Me.txtKariKamokuHyojiName.TabStop = False
        '
        'lblKashi
        '
        appearance19.ForeColor = System.Drawing.Color.White
        appearance19.TextHAlignAsString = "Center"
        appearance19.TextVAlignAsString = "Middle"
        Me.lblKashi.Appearance = appearance19
        Me.lblKashi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashi.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashi.Location = New System.Drawing.Point(264, 0)
        Me.lblKashi.Name = "lblKashi"
        Me.lblKashi.Size = New System.Drawing.Size(212, 29)
        Me.lblKashi.TabIndex = 9
        Me.lblKashi.Text = "貸　　　方"
        '
        'txtKariHojoHyojiName
        '
        Me.txtKariHojoHyojiName.BackColor = System.Drawing.Color.Lavender
        Me.txtKariHojoHyojiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKariHojoHyojiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariHojoHyojiName.Location = New System.Drawing.Point(92, 72)
        Me.txtKariHojoHyojiName.Name = "txtKariHojoHyojiName"
        Me.txtKariHojoHyojiName.ReadOnly = True
        Me.txtKariHojoHyojiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKariHojoHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.txtKariHojoHyojiName.TabIndex = 4
        Me.txtKariHojoHyojiName.TabStop = False
        '
        'uclKariSeikyuKbn
        '
        Me.uclKariSeikyuKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclKariSeikyuKbn.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKariSeikyuKbn.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKariSeikyuKbn.IsSeikyuKbnMaster = True
        Me.uclKariSeikyuKbn.IsShowGuide = True
        Me.uclKariSeikyuKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKariSeikyuKbn.Location = New System.Drawing.Point(225, 94)
        Me.uclKariSeikyuKbn.Modified = False
        Me.uclKariSeikyuKbn.Name = "uclKariSeikyuKbn"
        Me.uclKariSeikyuKbn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKariSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.uclKariSeikyuKbn.TabIndex = 9
        Me.uclKariSeikyuKbn.TextFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'uclKashiSeikyuKbn
        '
        Me.uclKashiSeikyuKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclKashiSeikyuKbn.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKashiSeikyuKbn.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKashiSeikyuKbn.IsSeikyuKbnMaster = True
        Me.uclKashiSeikyuKbn.IsShowGuide = True
        Me.uclKashiSeikyuKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKashiSeikyuKbn.Location = New System.Drawing.Point(436, 94)
        Me.uclKashiSeikyuKbn.Modified = False
        Me.uclKashiSeikyuKbn.Name = "uclKashiSeikyuKbn"
        Me.uclKashiSeikyuKbn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKashiSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.uclKashiSeikyuKbn.TabIndex = 18
        Me.uclKashiSeikyuKbn.TextFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'dgdShiwakeJishoMeisai
        '
        Me.dgdShiwakeJishoMeisai.AlterLineColor = True
        Me.dgdShiwakeJishoMeisai.AlternateMRowColor = True
        Me.dgdShiwakeJishoMeisai.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdShiwakeJishoMeisai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdShiwakeJishoMeisai.CustomToolTipInfo = sheetToolTipDataCollection1
        Me.dgdShiwakeJishoMeisai.Data = CType(resources.GetObject("dgdShiwakeJishoMeisai.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdShiwakeJishoMeisai.EditType = GrapeCity.Win.ElTabelle.EditType.Manual
        Me.dgdShiwakeJishoMeisai.EvenBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.dgdShiwakeJishoMeisai.ExitOnArrows = True
        Me.dgdShiwakeJishoMeisai.FocusBackColor = System.Drawing.Color.Empty
        Me.dgdShiwakeJishoMeisai.GrayAreaColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.dgdShiwakeJishoMeisai.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.CustomCodeHelpSimple
        Me.dgdShiwakeJishoMeisai.KeepHighlighted = False
        Me.dgdShiwakeJishoMeisai.Location = New System.Drawing.Point(56, 0)
        Me.dgdShiwakeJishoMeisai.MRowColorPattern = New System.Drawing.Color() {System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(250, Byte), Integer))}
        Me.dgdShiwakeJishoMeisai.Name = "dgdShiwakeJishoMeisai"
        Me.dgdShiwakeJishoMeisai.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdShiwakeJishoMeisai.Size = New System.Drawing.Size(909, 178)
        Me.dgdShiwakeJishoMeisai.TabIndex = 1
        Me.dgdShiwakeJishoMeisai.TabStop = False
        Me.dgdShiwakeJishoMeisai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdShiwakeJishoMeisai.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.CardView
        '
        'vsbDenpyoIchiran
        '
        Me.vsbDenpyoIchiran.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vsbDenpyoIchiran.Location = New System.Drawing.Point(966, 0)
        Me.vsbDenpyoIchiran.Name = "vsbDenpyoIchiran"
        Me.vsbDenpyoIchiran.NonAutoSize = New System.Drawing.Size(17, 112)
        Me.vsbDenpyoIchiran.ScrollBarInfo.Enabled = True
        Me.vsbDenpyoIchiran.ScrollBarInfo.LargeChange = 1
        Me.vsbDenpyoIchiran.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.vsbDenpyoIchiran.ScrollBarInfo.SetFocusOnClick = True
        Me.vsbDenpyoIchiran.Size = New System.Drawing.Size(16, 178)
        Me.vsbDenpyoIchiran.TabIndex = 2
        '
        'btnGyoAffirmation
        '
        Me.btnGyoAffirmation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGyoAffirmation.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnGyoAffirmation.ExecuteEnterClick = False
        Me.btnGyoAffirmation.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnGyoAffirmation.Location = New System.Drawing.Point(832, 123)
        Me.btnGyoAffirmation.MoveShiftEnter = True
        Me.btnGyoAffirmation.Name = "btnGyoAffirmation"
        Me.btnGyoAffirmation.Size = New System.Drawing.Size(88, 27)
        Me.btnGyoAffirmation.TabIndex = 25
        Me.btnGyoAffirmation.Text = "行確定"
        Me.btnGyoAffirmation.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'uclJishoCode
        '
        Me.uclJishoCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uclJishoCode.ForeColor = System.Drawing.Color.White
        Me.uclJishoCode.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclJishoCode.Location = New System.Drawing.Point(16, 12)
        Me.uclJishoCode.Name = "uclJishoCode"
        Me.uclJishoCode.Size = New System.Drawing.Size(104, 20)
        Me.uclJishoCode.TabIndex = 72
        Me.uclJishoCode.TabStop = False
        Me.uclJishoCode.Text = "仕訳辞書コード"
        '
        'lblBaseUserArea
        '
        Me.lblBaseUserArea.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblBaseUserArea.Location = New System.Drawing.Point(12, 4)
        Me.lblBaseUserArea.Name = "lblBaseUserArea"
        Me.lblBaseUserArea.Size = New System.Drawing.Size(804, 36)
        Me.lblBaseUserArea.TabIndex = 0
        '
        'txtJishoCode
        '
        Me.txtJishoCode.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJishoCode.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJishoCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtJishoCode.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("000", "", "", "", "", "", "")
        Me.txtJishoCode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJishoCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJishoCode.Format = New GrapeCity.Win.Input.NumberDisplayFormat("000", "", "", "", "", "", "")
        Me.txtJishoCode.Location = New System.Drawing.Point(128, 12)
        Me.txtJishoCode.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtJishoCode.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJishoCode.Name = "txtJishoCode"
        Me.txtJishoCode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CurrencySignTextEditTopDepositSlipWithoutDate, GrapeCity.Win.Input.KeyActions.CurrencySignTextEditBottomDepositSlipWithoutDate, GrapeCity.Win.Input.KeyActions.TotalSignAdding, GrapeCity.Win.Input.KeyActions.TotalSignRemoving, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtJishoCode.Size = New System.Drawing.Size(30, 20)
        Me.txtJishoCode.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJishoCode.TabIndex = 0
        Me.txtJishoCode.TabStop = False
        Me.txtJishoCode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJishoCode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJishoCode.Value = Nothing
        '
        'frmZaiMsShiwakeJishoZaimu2Input
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Name = "frmZaiMsShiwakeJishoZaimu2Input"
        Me.Text = "仕訳辞書明細登録・訂正（単一伝票形式）"
        Me.UseExclusion = False
        Me.UseGetsujiArea = False
        Me.UseMenuArea = False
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
        CType(Me.txtTorihikiTekiyoNameFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTorihikiTekiyoName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInputArea.ResumeLayout(False)
        CType(Me.txtInvoiceNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeinukiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuchoTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashiHojoHyojiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashiKamokuHyojiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariKamokuHyojiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariHojoHyojiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdShiwakeJishoMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vsbDenpyoIchiran, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJishoCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
