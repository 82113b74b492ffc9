Partial Class frmZaiFtReceiptDataImportThumbnail
	Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

	'フォーム初期化処理

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFtReceiptDataImportThumbnail))
        Me.lblFolder = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlFolder = New Framework.UI.JalnorexPanel()
        Me.optPath0 = New Framework.UI.JalnorexRadioButton()
        Me.optPath1 = New Framework.UI.JalnorexRadioButton()
        Me.cboAiteKamoku = New Framework.UI.JalnorexComboEditor()
        Me.lblAiteKamoku = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlAiteKamoku = New Framework.UI.JalnorexPanel()
        Me.pnlUpper = New Framework.UI.JalnorexPanel()
        Me.pnlUpperRight = New Framework.UI.JalnorexPanel()
        Me.pnlThumbnail = New Framework.UI.JalnorexFlowLayoutPanel()
        Me.splVertical = New Framework.UI.JalnorexSplitter()
        Me.pnlZoomImage = New Framework.UI.JalnorexPanel()
        Me.gboZoom = New Framework.UI.JalnorexGroupBox()
        Me.picZoomImage = New Zai.Fw.UI.ZaiFwZoomPictuerBox()
        Me.pnlAllAnalys = New Framework.UI.JalnorexPanel()
        Me.chkAllAnalys = New Framework.UI.JalnorexCheckEditor()
        Me.pnlFolder.SuspendLayout()
        CType(Me.cboAiteKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAiteKamoku.SuspendLayout()
        Me.pnlUpper.SuspendLayout()
        Me.pnlUpperRight.SuspendLayout()
        Me.pnlZoomImage.SuspendLayout()
        CType(Me.gboZoom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboZoom.SuspendLayout()
        CType(Me.picZoomImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAllAnalys.SuspendLayout()
        CType(Me.chkAllAnalys, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.TabIndex = 2
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "解析開始"
        Me.uclBaseFunction.F4Enabled = True
        Me.uclBaseFunction.SF12KeyText = ""
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.TabIndex = 10
        Me.btnBaseAffirmation.Text = "解析開始"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 563)
        Me.uclBaseFixGuide.Size = New System.Drawing.Size(1016, 73)
        '
        'lblFolder
        '
        Me.lblFolder.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFolder.Location = New System.Drawing.Point(3, 37)
        Me.lblFolder.Name = "lblFolder"
        Me.lblFolder.Size = New System.Drawing.Size(143, 18)
        Me.lblFolder.TabIndex = 91
        Me.lblFolder.TabStop = False
        Me.lblFolder.Text = "画像データ参照場所"
        '
        'pnlFolder
        '
        Me.pnlFolder.Controls.Add(Me.optPath0)
        Me.pnlFolder.Controls.Add(Me.optPath1)
        Me.pnlFolder.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlFolder.Location = New System.Drawing.Point(149, 36)
        Me.pnlFolder.Name = "pnlFolder"
        Me.pnlFolder.Size = New System.Drawing.Size(271, 23)
        Me.pnlFolder.TabIndex = 0
        '
        'optPath0
        '
        Me.optPath0.Checked = True
        Me.optPath0.Location = New System.Drawing.Point(3, 1)
        Me.optPath0.Name = "optPath0"
        Me.optPath0.Size = New System.Drawing.Size(123, 20)
        Me.optPath0.TabIndex = 0
        Me.optPath0.TabStop = True
        Me.optPath0.Text = "ローカルフォルダ"
        '
        'optPath1
        '
        Me.optPath1.Location = New System.Drawing.Point(132, 1)
        Me.optPath1.Name = "optPath1"
        Me.optPath1.Size = New System.Drawing.Size(131, 20)
        Me.optPath1.TabIndex = 1
        Me.optPath1.Text = "顧問先ライブラリ"
        '
        'cboAiteKamoku
        '
        Me.cboAiteKamoku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboAiteKamoku.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAiteKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboAiteKamoku.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboAiteKamoku.IntegralHeight = False
        Me.cboAiteKamoku.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "販売管理費として取り込む", Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "製造原価として取り込む", Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboAiteKamoku.Location = New System.Drawing.Point(0, 0)
        Me.cboAiteKamoku.MaxLength = 20
        Me.cboAiteKamoku.Name = "cboAiteKamoku"
        Me.cboAiteKamoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboAiteKamoku.Size = New System.Drawing.Size(225, 20)
        Me.cboAiteKamoku.TabIndex = 2
        Me.cboAiteKamoku.Value = ""
        '
        'lblAiteKamoku
        '
        Me.lblAiteKamoku.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAiteKamoku.Location = New System.Drawing.Point(720, 38)
        Me.lblAiteKamoku.Name = "lblAiteKamoku"
        Me.lblAiteKamoku.Size = New System.Drawing.Size(68, 20)
        Me.lblAiteKamoku.TabIndex = 93
        Me.lblAiteKamoku.TabStop = False
        Me.lblAiteKamoku.Text = "費用科目"
        '
        'pnlAiteKamoku
        '
        Me.pnlAiteKamoku.Controls.Add(Me.cboAiteKamoku)
        Me.pnlAiteKamoku.Location = New System.Drawing.Point(788, 36)
        Me.pnlAiteKamoku.Name = "pnlAiteKamoku"
        Me.pnlAiteKamoku.Size = New System.Drawing.Size(228, 23)
        Me.pnlAiteKamoku.TabIndex = 2
        '
        'pnlUpper
        '
        Me.pnlUpper.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.pnlUpper.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlUpper.Controls.Add(Me.pnlUpperRight)
        Me.pnlUpper.Controls.Add(Me.splVertical)
        Me.pnlUpper.Controls.Add(Me.pnlZoomImage)
        Me.pnlUpper.Location = New System.Drawing.Point(0, 52)
        Me.pnlUpper.MinimumSize = New System.Drawing.Size(0, 174)
        Me.pnlUpper.Name = "pnlUpper"
        Me.pnlUpper.Padding = New System.Windows.Forms.Padding(0, 2, 0, 1)
        Me.pnlUpper.Size = New System.Drawing.Size(1016, 507)
        Me.pnlUpper.TabIndex = 3
        Me.pnlUpper.TabStop = True
        '
        'pnlUpperRight
        '
        Me.pnlUpperRight.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pnlUpperRight.Controls.Add(Me.pnlThumbnail)
        Me.pnlUpperRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlUpperRight.Location = New System.Drawing.Point(326, 2)
        Me.pnlUpperRight.MinimumSize = New System.Drawing.Size(132, 167)
        Me.pnlUpperRight.Name = "pnlUpperRight"
        Me.pnlUpperRight.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.pnlUpperRight.Size = New System.Drawing.Size(690, 504)
        Me.pnlUpperRight.TabIndex = 6
        Me.pnlUpperRight.TabStop = True
        '
        'pnlThumbnail
        '
        Me.pnlThumbnail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.pnlThumbnail.AutoScroll = True
        Me.pnlThumbnail.Location = New System.Drawing.Point(0, 5)
        Me.pnlThumbnail.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlThumbnail.MinimumSize = New System.Drawing.Size(132, 167)
        Me.pnlThumbnail.Name = "pnlThumbnail"
        Me.pnlThumbnail.Size = New System.Drawing.Size(690, 499)
        Me.pnlThumbnail.TabIndex = 0
        Me.pnlThumbnail.TabStop = True
        '
        'splVertical
        '
        Me.splVertical.BackColor = System.Drawing.Color.DarkGray
        Me.splVertical.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.splVertical.Location = New System.Drawing.Point(322, 2)
        Me.splVertical.MinExtra = 165
        Me.splVertical.MinSize = 152
        Me.splVertical.Name = "splVertical"
        Me.splVertical.Size = New System.Drawing.Size(4, 504)
        Me.splVertical.TabIndex = 0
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
        Me.pnlZoomImage.Size = New System.Drawing.Size(322, 504)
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
        Me.gboZoom.Size = New System.Drawing.Size(322, 501)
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
        Me.picZoomImage.Size = New System.Drawing.Size(316, 481)
        Me.picZoomImage.TabIndex = 0
        Me.picZoomImage.TabStop = False
        '
        'pnlAllAnalys
        '
        Me.pnlAllAnalys.Controls.Add(Me.chkAllAnalys)
        Me.pnlAllAnalys.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlAllAnalys.Location = New System.Drawing.Point(444, 36)
        Me.pnlAllAnalys.Name = "pnlAllAnalys"
        Me.pnlAllAnalys.Size = New System.Drawing.Size(270, 23)
        Me.pnlAllAnalys.TabIndex = 1
        '
        'chkAllAnalys
        '
        Me.chkAllAnalys.Location = New System.Drawing.Point(0, 2)
        Me.chkAllAnalys.Name = "chkAllAnalys"
        Me.chkAllAnalys.Size = New System.Drawing.Size(267, 20)
        Me.chkAllAnalys.TabIndex = 0
        Me.chkAllAnalys.Text = "全て解析後通知(他の作業が行えます)"
        '
        'frmZaiFtReceiptDataImportThumbnail
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlAllAnalys)
        Me.Controls.Add(Me.pnlAiteKamoku)
        Me.Controls.Add(Me.lblAiteKamoku)
        Me.Controls.Add(Me.lblFolder)
        Me.Controls.Add(Me.pnlFolder)
        Me.Controls.Add(Me.pnlUpper)
        Me.DoubleBuffered = True
        Me.Name = "frmZaiFtReceiptDataImportThumbnail"
        Me.SubModeUseExclusionUserID = True
        Me.Text = "通帳・レシート読取 証憑イメージ選択"
        Me.UseProgress = True
        Me.Controls.SetChildIndex(Me.pnlUpper, 0)
        Me.Controls.SetChildIndex(Me.pnlFolder, 0)
        Me.Controls.SetChildIndex(Me.lblFolder, 0)
        Me.Controls.SetChildIndex(Me.lblAiteKamoku, 0)
        Me.Controls.SetChildIndex(Me.pnlAiteKamoku, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlAllAnalys, 0)
        Me.pnlFolder.ResumeLayout(False)
        CType(Me.cboAiteKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAiteKamoku.ResumeLayout(False)
        Me.pnlUpper.ResumeLayout(False)
        Me.pnlUpperRight.ResumeLayout(False)
        Me.pnlZoomImage.ResumeLayout(False)
        CType(Me.gboZoom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboZoom.ResumeLayout(False)
        CType(Me.picZoomImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAllAnalys.ResumeLayout(False)
        CType(Me.chkAllAnalys, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
