<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFtSetMappingBankFile
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFtSetMappingBankFile))
        Me.lblTitle = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblInOutKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboInOutKbn = New Framework.UI.JalnorexComboEditor()
        Me.gpbConditions = New Framework.UI.JalnorexGroupBox()
        Me.flpConditions = New Framework.UI.JalnorexFlowLayoutPanel()
        Me.pnlAccountKamoku = New Framework.UI.JalnorexPanel()
        Me.lblAccountKamokuHojo = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclAccountKamokuHojo = New Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.pnlInOutKbn = New Framework.UI.JalnorexPanel()
        Me.pnlRiyoStoreName = New Framework.UI.JalnorexPanel()
        Me.lblRiyoStoreName = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtRiyoStoreName = New Zai.Fw.UI.ZaiFwTekiyoTextEditor()
        Me.pnlRiyoStoreConditions = New Framework.UI.JalnorexPanel()
        Me.lblRiyoStoreConditions = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboRiyoStoreConditions = New Framework.UI.JalnorexComboEditor()
        Me.pnlSummary = New Framework.UI.JalnorexPanel()
        Me.lblSummary = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtSummary = New Zai.Fw.UI.ZaiFwTekiyoTextEditor()
        Me.pnlSummaryConditions = New Framework.UI.JalnorexPanel()
        Me.lblSummaryConditions = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboSummaryConditions = New Framework.UI.JalnorexComboEditor()
        Me.btnCancel = New Framework.UI.JalnorexButton()
        Me.btnOK = New Framework.UI.JalnorexButton()
        Me.gpbSettingContents = New Framework.UI.JalnorexGroupBox()
        Me.cboInputKbn = New Zai.Fw.UI.ZaiFwInputKbnComboEditor()
        Me.lblInputKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboSeikyuKbn = New Zai.Fw.UI.ZaiFwSeikyuKbnComboEditor()
        Me.cboZeiritsuKbn = New Zai.Fw.UI.ZaiFwZeiRitsuKbnComboEditor()
        Me.uclKazeiKbn = New Zai.Fw.UI.ZaiFwKazeiKbnTextEditor()
        Me.lblSeikyuKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblZeiritsuKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblKazeiKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblTokurei = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboTokurei = New Framework.UI.JalnorexComboEditor()
        Me.txtTekiyo = New Zai.Fw.UI.ZaiFwTekiyoTextEditor()
        Me.uclBumon = New Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.lblBumon = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKamokuHojo = New Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.lblTekiyoConditions = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboTekiyoConditions = New Framework.UI.JalnorexComboEditor()
        Me.lblTekiyo = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblKamokuHojo = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        CType(Me.cboInOutKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbConditions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbConditions.SuspendLayout()
        Me.flpConditions.SuspendLayout()
        Me.pnlAccountKamoku.SuspendLayout()
        Me.pnlInOutKbn.SuspendLayout()
        Me.pnlRiyoStoreName.SuspendLayout()
        Me.pnlRiyoStoreConditions.SuspendLayout()
        CType(Me.cboRiyoStoreConditions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSummary.SuspendLayout()
        Me.pnlSummaryConditions.SuspendLayout()
        CType(Me.cboSummaryConditions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbSettingContents, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSettingContents.SuspendLayout()
        CType(Me.cboTokurei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTekiyoConditions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(16, 16)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(292, 20)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.TabStop = False
        Me.lblTitle.Text = "現在の仕訳を科目マッピング設定に追加します"
        '
        'lblInOutKbn
        '
        Me.lblInOutKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInOutKbn.Location = New System.Drawing.Point(0, 0)
        Me.lblInOutKbn.Name = "lblInOutKbn"
        Me.lblInOutKbn.Size = New System.Drawing.Size(141, 20)
        Me.lblInOutKbn.TabIndex = 2
        Me.lblInOutKbn.TabStop = False
        Me.lblInOutKbn.Text = "入出金"
        '
        'cboInOutKbn
        '
        Me.cboInOutKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboInOutKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboInOutKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboInOutKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "入金", Nothing, "入金", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "出金", Nothing, "出金", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboInOutKbn.Location = New System.Drawing.Point(147, 0)
        Me.cboInOutKbn.MaxLength = 20
        Me.cboInOutKbn.Name = "cboInOutKbn"
        Me.cboInOutKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboInOutKbn.Size = New System.Drawing.Size(70, 20)
        Me.cboInOutKbn.TabIndex = 1
        Me.cboInOutKbn.Value = ""
        '
        'gpbConditions
        '
        Me.gpbConditions.Controls.Add(Me.flpConditions)
        Me.gpbConditions.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbConditions.HeaderAppearance = Appearance1
        Me.gpbConditions.Location = New System.Drawing.Point(16, 42)
        Me.gpbConditions.MaximumSize = New System.Drawing.Size(454, 208)
        Me.gpbConditions.MinimumSize = New System.Drawing.Size(454, 140)
        Me.gpbConditions.Name = "gpbConditions"
        Me.gpbConditions.Size = New System.Drawing.Size(454, 208)
        Me.gpbConditions.TabIndex = 1
        Me.gpbConditions.Text = "データ条件"
        '
        'flpConditions
        '
        Me.flpConditions.AutoSize = True
        Me.flpConditions.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.flpConditions.Controls.Add(Me.pnlAccountKamoku)
        Me.flpConditions.Controls.Add(Me.pnlInOutKbn)
        Me.flpConditions.Controls.Add(Me.pnlRiyoStoreName)
        Me.flpConditions.Controls.Add(Me.pnlRiyoStoreConditions)
        Me.flpConditions.Controls.Add(Me.pnlSummary)
        Me.flpConditions.Controls.Add(Me.pnlSummaryConditions)
        Me.flpConditions.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.flpConditions.Location = New System.Drawing.Point(3, 19)
        Me.flpConditions.Margin = New System.Windows.Forms.Padding(0)
        Me.flpConditions.MaximumSize = New System.Drawing.Size(446, 182)
        Me.flpConditions.Name = "flpConditions"
        Me.flpConditions.Size = New System.Drawing.Size(446, 182)
        Me.flpConditions.TabIndex = 5
        Me.flpConditions.WrapContents = False
        '
        'pnlAccountKamoku
        '
        Me.pnlAccountKamoku.Controls.Add(Me.lblAccountKamokuHojo)
        Me.pnlAccountKamoku.Controls.Add(Me.uclAccountKamokuHojo)
        Me.pnlAccountKamoku.Location = New System.Drawing.Point(2, 2)
        Me.pnlAccountKamoku.Margin = New System.Windows.Forms.Padding(2)
        Me.pnlAccountKamoku.Name = "pnlAccountKamoku"
        Me.pnlAccountKamoku.Size = New System.Drawing.Size(257, 20)
        Me.pnlAccountKamoku.TabIndex = 0
        '
        'lblAccountKamokuHojo
        '
        Me.lblAccountKamokuHojo.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAccountKamokuHojo.Location = New System.Drawing.Point(0, 0)
        Me.lblAccountKamokuHojo.Name = "lblAccountKamokuHojo"
        Me.lblAccountKamokuHojo.Size = New System.Drawing.Size(141, 20)
        Me.lblAccountKamokuHojo.TabIndex = 77
        Me.lblAccountKamokuHojo.TabStop = False
        Me.lblAccountKamokuHojo.Text = "口座科目"
        '
        'uclAccountKamokuHojo
        '
        Me.uclAccountKamokuHojo.HojoGuideData = Nothing
        Me.uclAccountKamokuHojo.HojoModified = False
        Me.uclAccountKamokuHojo.IsHiddenCodePlaceholder = False
        Me.uclAccountKamokuHojo.KamokuGuideData = Nothing
        Me.uclAccountKamokuHojo.KamokuModified = False
        Me.uclAccountKamokuHojo.Location = New System.Drawing.Point(147, 0)
        Me.uclAccountKamokuHojo.Name = "uclAccountKamokuHojo"
        Me.uclAccountKamokuHojo.Size = New System.Drawing.Size(96, 20)
        Me.uclAccountKamokuHojo.TabIndex = 0
        '
        'pnlInOutKbn
        '
        Me.pnlInOutKbn.Controls.Add(Me.lblInOutKbn)
        Me.pnlInOutKbn.Controls.Add(Me.cboInOutKbn)
        Me.pnlInOutKbn.Location = New System.Drawing.Point(2, 26)
        Me.pnlInOutKbn.Margin = New System.Windows.Forms.Padding(2)
        Me.pnlInOutKbn.Name = "pnlInOutKbn"
        Me.pnlInOutKbn.Size = New System.Drawing.Size(231, 22)
        Me.pnlInOutKbn.TabIndex = 1
        '
        'pnlRiyoStoreName
        '
        Me.pnlRiyoStoreName.Controls.Add(Me.lblRiyoStoreName)
        Me.pnlRiyoStoreName.Controls.Add(Me.txtRiyoStoreName)
        Me.pnlRiyoStoreName.Location = New System.Drawing.Point(2, 52)
        Me.pnlRiyoStoreName.Margin = New System.Windows.Forms.Padding(2)
        Me.pnlRiyoStoreName.Name = "pnlRiyoStoreName"
        Me.pnlRiyoStoreName.Size = New System.Drawing.Size(442, 37)
        Me.pnlRiyoStoreName.TabIndex = 2
        '
        'lblRiyoStoreName
        '
        Me.lblRiyoStoreName.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRiyoStoreName.Location = New System.Drawing.Point(0, 0)
        Me.lblRiyoStoreName.Name = "lblRiyoStoreName"
        Me.lblRiyoStoreName.Size = New System.Drawing.Size(141, 20)
        Me.lblRiyoStoreName.TabIndex = 80
        Me.lblRiyoStoreName.TabStop = False
        Me.lblRiyoStoreName.Text = "ご利用店名"
        '
        'txtRiyoStoreName
        '
        Me.txtRiyoStoreName.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.txtRiyoStoreName.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRiyoStoreName.Location = New System.Drawing.Point(147, 0)
        Me.txtRiyoStoreName.Modified = False
        Me.txtRiyoStoreName.Name = "txtRiyoStoreName"
        Me.txtRiyoStoreName.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.txtRiyoStoreName.Size = New System.Drawing.Size(292, 36)
        Me.txtRiyoStoreName.TabIndex = 2
        '
        'pnlRiyoStoreConditions
        '
        Me.pnlRiyoStoreConditions.Controls.Add(Me.lblRiyoStoreConditions)
        Me.pnlRiyoStoreConditions.Controls.Add(Me.cboRiyoStoreConditions)
        Me.pnlRiyoStoreConditions.Location = New System.Drawing.Point(2, 93)
        Me.pnlRiyoStoreConditions.Margin = New System.Windows.Forms.Padding(2)
        Me.pnlRiyoStoreConditions.Name = "pnlRiyoStoreConditions"
        Me.pnlRiyoStoreConditions.Size = New System.Drawing.Size(319, 22)
        Me.pnlRiyoStoreConditions.TabIndex = 3
        '
        'lblRiyoStoreConditions
        '
        Me.lblRiyoStoreConditions.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRiyoStoreConditions.Location = New System.Drawing.Point(0, 0)
        Me.lblRiyoStoreConditions.Name = "lblRiyoStoreConditions"
        Me.lblRiyoStoreConditions.Size = New System.Drawing.Size(141, 20)
        Me.lblRiyoStoreConditions.TabIndex = 81
        Me.lblRiyoStoreConditions.TabStop = False
        Me.lblRiyoStoreConditions.Text = "ご利用店名条件"
        '
        'cboRiyoStoreConditions
        '
        Me.cboRiyoStoreConditions.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboRiyoStoreConditions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRiyoStoreConditions.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboRiyoStoreConditions.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "含む", Nothing, "含む", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "前方が一致", Nothing, "前方が一致", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "後方が一致", Nothing, "後方が一致", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "完全一致", Nothing, "完全一致", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboRiyoStoreConditions.Location = New System.Drawing.Point(147, 0)
        Me.cboRiyoStoreConditions.MaxLength = 20
        Me.cboRiyoStoreConditions.Name = "cboRiyoStoreConditions"
        Me.cboRiyoStoreConditions.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboRiyoStoreConditions.Size = New System.Drawing.Size(154, 20)
        Me.cboRiyoStoreConditions.TabIndex = 3
        Me.cboRiyoStoreConditions.Value = ""
        '
        'pnlSummary
        '
        Me.pnlSummary.Controls.Add(Me.lblSummary)
        Me.pnlSummary.Controls.Add(Me.txtSummary)
        Me.pnlSummary.Location = New System.Drawing.Point(2, 119)
        Me.pnlSummary.Margin = New System.Windows.Forms.Padding(2)
        Me.pnlSummary.Name = "pnlSummary"
        Me.pnlSummary.Size = New System.Drawing.Size(442, 37)
        Me.pnlSummary.TabIndex = 4
        '
        'lblSummary
        '
        Me.lblSummary.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSummary.Location = New System.Drawing.Point(0, 0)
        Me.lblSummary.Name = "lblSummary"
        Me.lblSummary.Size = New System.Drawing.Size(141, 20)
        Me.lblSummary.TabIndex = 72
        Me.lblSummary.TabStop = False
        Me.lblSummary.Text = "摘要"
        '
        'txtSummary
        '
        Me.txtSummary.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.txtSummary.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSummary.Location = New System.Drawing.Point(147, 0)
        Me.txtSummary.Modified = False
        Me.txtSummary.Name = "txtSummary"
        Me.txtSummary.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.txtSummary.Size = New System.Drawing.Size(292, 36)
        Me.txtSummary.TabIndex = 4
        '
        'pnlSummaryConditions
        '
        Me.pnlSummaryConditions.Controls.Add(Me.lblSummaryConditions)
        Me.pnlSummaryConditions.Controls.Add(Me.cboSummaryConditions)
        Me.pnlSummaryConditions.Location = New System.Drawing.Point(2, 160)
        Me.pnlSummaryConditions.Margin = New System.Windows.Forms.Padding(2)
        Me.pnlSummaryConditions.Name = "pnlSummaryConditions"
        Me.pnlSummaryConditions.Size = New System.Drawing.Size(314, 20)
        Me.pnlSummaryConditions.TabIndex = 5
        '
        'lblSummaryConditions
        '
        Me.lblSummaryConditions.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSummaryConditions.Location = New System.Drawing.Point(0, 0)
        Me.lblSummaryConditions.Name = "lblSummaryConditions"
        Me.lblSummaryConditions.Size = New System.Drawing.Size(141, 20)
        Me.lblSummaryConditions.TabIndex = 75
        Me.lblSummaryConditions.TabStop = False
        Me.lblSummaryConditions.Text = "摘要条件"
        '
        'cboSummaryConditions
        '
        Me.cboSummaryConditions.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboSummaryConditions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSummaryConditions.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboSummaryConditions.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "含む", Nothing, "含む", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "前方が一致", Nothing, "前方が一致", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "後方が一致", Nothing, "後方が一致", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "完全一致", Nothing, "完全一致", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboSummaryConditions.Location = New System.Drawing.Point(147, 0)
        Me.cboSummaryConditions.MaxLength = 20
        Me.cboSummaryConditions.Name = "cboSummaryConditions"
        Me.cboSummaryConditions.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboSummaryConditions.Size = New System.Drawing.Size(154, 20)
        Me.cboSummaryConditions.TabIndex = 5
        Me.cboSummaryConditions.Value = ""
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(400, 532)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(296, 532)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbSettingContents
        '
        Me.gpbSettingContents.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.gpbSettingContents.Controls.Add(Me.cboInputKbn)
        Me.gpbSettingContents.Controls.Add(Me.lblInputKbn)
        Me.gpbSettingContents.Controls.Add(Me.cboSeikyuKbn)
        Me.gpbSettingContents.Controls.Add(Me.cboZeiritsuKbn)
        Me.gpbSettingContents.Controls.Add(Me.uclKazeiKbn)
        Me.gpbSettingContents.Controls.Add(Me.lblSeikyuKbn)
        Me.gpbSettingContents.Controls.Add(Me.lblZeiritsuKbn)
        Me.gpbSettingContents.Controls.Add(Me.lblKazeiKbn)
        Me.gpbSettingContents.Controls.Add(Me.lblTokurei)
        Me.gpbSettingContents.Controls.Add(Me.cboTokurei)
        Me.gpbSettingContents.Controls.Add(Me.txtTekiyo)
        Me.gpbSettingContents.Controls.Add(Me.uclBumon)
        Me.gpbSettingContents.Controls.Add(Me.lblBumon)
        Me.gpbSettingContents.Controls.Add(Me.uclKamokuHojo)
        Me.gpbSettingContents.Controls.Add(Me.lblTekiyoConditions)
        Me.gpbSettingContents.Controls.Add(Me.cboTekiyoConditions)
        Me.gpbSettingContents.Controls.Add(Me.lblTekiyo)
        Me.gpbSettingContents.Controls.Add(Me.lblKamokuHojo)
        Me.gpbSettingContents.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbSettingContents.HeaderAppearance = Appearance2
        Me.gpbSettingContents.Location = New System.Drawing.Point(16, 252)
        Me.gpbSettingContents.Name = "gpbSettingContents"
        Me.gpbSettingContents.Size = New System.Drawing.Size(454, 274)
        Me.gpbSettingContents.TabIndex = 2
        Me.gpbSettingContents.Text = "設定内容"
        '
        'cboInputKbn
        '
        Me.cboInputKbn.Location = New System.Drawing.Point(153, 74)
        Me.cboInputKbn.Modified = False
        Me.cboInputKbn.Name = "cboInputKbn"
        Me.cboInputKbn.SelectedItem = Nothing
        Me.cboInputKbn.SelectedText = Nothing
        Me.cboInputKbn.Size = New System.Drawing.Size(70, 20)
        Me.cboInputKbn.TabIndex = 2
        '
        'lblInputKbn
        '
        Me.lblInputKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKbn.Location = New System.Drawing.Point(6, 74)
        Me.lblInputKbn.Name = "lblInputKbn"
        Me.lblInputKbn.Size = New System.Drawing.Size(141, 20)
        Me.lblInputKbn.TabIndex = 85
        Me.lblInputKbn.TabStop = False
        Me.lblInputKbn.Text = "入力区分"
        '
        'cboSeikyuKbn
        '
        Me.cboSeikyuKbn.IsMaster = True
        Me.cboSeikyuKbn.Location = New System.Drawing.Point(153, 152)
        Me.cboSeikyuKbn.Modified = False
        Me.cboSeikyuKbn.Name = "cboSeikyuKbn"
        Me.cboSeikyuKbn.SelectedItem = Nothing
        Me.cboSeikyuKbn.SelectedText = Nothing
        Me.cboSeikyuKbn.Size = New System.Drawing.Size(83, 20)
        Me.cboSeikyuKbn.TabIndex = 5
        Me.cboSeikyuKbn.TargetDate = New Date(CType(0, Long))
        '
        'cboZeiritsuKbn
        '
        Me.cboZeiritsuKbn.ForcedUseZeiritsuKbn = CType(resources.GetObject("cboZeiritsuKbn.ForcedUseZeiritsuKbn"), System.Collections.Generic.List(Of String))
        Me.cboZeiritsuKbn.Location = New System.Drawing.Point(153, 100)
        Me.cboZeiritsuKbn.Modified = False
        Me.cboZeiritsuKbn.Name = "cboZeiritsuKbn"
        Me.cboZeiritsuKbn.SelectedItem = Nothing
        Me.cboZeiritsuKbn.Size = New System.Drawing.Size(105, 20)
        Me.cboZeiritsuKbn.TabIndex = 3
        Me.cboZeiritsuKbn.ValidDate = New Date(CType(0, Long))
        '
        'uclKazeiKbn
        '
        Me.uclKazeiKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uclKazeiKbn.GuideData = Nothing
        Me.uclKazeiKbn.GuideType = "0"
        Me.uclKazeiKbn.KazeiType = "M_CmmKomonsakiInfo.KazeiKbn"
        Me.uclKazeiKbn.Location = New System.Drawing.Point(153, 126)
        Me.uclKazeiKbn.Modified = False
        Me.uclKazeiKbn.Name = "uclKazeiKbn"
        Me.uclKazeiKbn.Size = New System.Drawing.Size(39, 20)
        Me.uclKazeiKbn.TabIndex = 4
        Me.uclKazeiKbn.Value = Nothing
        '
        'lblSeikyuKbn
        '
        Me.lblSeikyuKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeikyuKbn.Location = New System.Drawing.Point(6, 152)
        Me.lblSeikyuKbn.Name = "lblSeikyuKbn"
        Me.lblSeikyuKbn.Size = New System.Drawing.Size(141, 20)
        Me.lblSeikyuKbn.TabIndex = 84
        Me.lblSeikyuKbn.TabStop = False
        Me.lblSeikyuKbn.Text = "請求区分"
        '
        'lblZeiritsuKbn
        '
        Me.lblZeiritsuKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuKbn.Location = New System.Drawing.Point(6, 100)
        Me.lblZeiritsuKbn.Name = "lblZeiritsuKbn"
        Me.lblZeiritsuKbn.Size = New System.Drawing.Size(141, 20)
        Me.lblZeiritsuKbn.TabIndex = 82
        Me.lblZeiritsuKbn.TabStop = False
        Me.lblZeiritsuKbn.Text = "税率区分"
        '
        'lblKazeiKbn
        '
        Me.lblKazeiKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiKbn.Location = New System.Drawing.Point(6, 126)
        Me.lblKazeiKbn.Name = "lblKazeiKbn"
        Me.lblKazeiKbn.Size = New System.Drawing.Size(141, 20)
        Me.lblKazeiKbn.TabIndex = 81
        Me.lblKazeiKbn.TabStop = False
        Me.lblKazeiKbn.Text = "課税区分"
        '
        'lblTokurei
        '
        Me.lblTokurei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokurei.Location = New System.Drawing.Point(6, 246)
        Me.lblTokurei.Name = "lblTokurei"
        Me.lblTokurei.Size = New System.Drawing.Size(141, 20)
        Me.lblTokurei.TabIndex = 80
        Me.lblTokurei.TabStop = False
        Me.lblTokurei.Text = "帳簿のみ保存の特例"
        '
        'cboTokurei
        '
        Me.cboTokurei.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboTokurei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTokurei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboTokurei.Location = New System.Drawing.Point(153, 246)
        Me.cboTokurei.MaxLength = 20
        Me.cboTokurei.Name = "cboTokurei"
        Me.cboTokurei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboTokurei.Size = New System.Drawing.Size(292, 20)
        Me.cboTokurei.TabIndex = 8
        Me.cboTokurei.Value = ""
        '
        'txtTekiyo
        '
        Me.txtTekiyo.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.txtTekiyo.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTekiyo.Location = New System.Drawing.Point(153, 178)
        Me.txtTekiyo.Modified = False
        Me.txtTekiyo.Name = "txtTekiyo"
        Me.txtTekiyo.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.txtTekiyo.Size = New System.Drawing.Size(292, 36)
        Me.txtTekiyo.TabIndex = 6
        '
        'uclBumon
        '
        Me.uclBumon.BumonLevel = 0
        Me.uclBumon.GuideData = Nothing
        Me.uclBumon.IsNinniShukeisaki = False
        Me.uclBumon.IsProject = True
        Me.uclBumon.Location = New System.Drawing.Point(153, 48)
        Me.uclBumon.MessageID = "Zai_Err_BumonProjectCode"
        Me.uclBumon.Modified = False
        Me.uclBumon.Name = "uclBumon"
        Me.uclBumon.Size = New System.Drawing.Size(40, 20)
        Me.uclBumon.TabIndex = 1
        '
        'lblBumon
        '
        Me.lblBumon.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBumon.Location = New System.Drawing.Point(6, 48)
        Me.lblBumon.Name = "lblBumon"
        Me.lblBumon.Size = New System.Drawing.Size(141, 20)
        Me.lblBumon.TabIndex = 77
        Me.lblBumon.TabStop = False
        Me.lblBumon.Text = "部門"
        '
        'uclKamokuHojo
        '
        Me.uclKamokuHojo.HojoGuideData = Nothing
        Me.uclKamokuHojo.HojoModified = False
        Me.uclKamokuHojo.IsHiddenCodePlaceholder = False
        Me.uclKamokuHojo.KamokuGuideData = Nothing
        Me.uclKamokuHojo.KamokuModified = False
        Me.uclKamokuHojo.Location = New System.Drawing.Point(153, 22)
        Me.uclKamokuHojo.Name = "uclKamokuHojo"
        Me.uclKamokuHojo.Size = New System.Drawing.Size(96, 20)
        Me.uclKamokuHojo.TabIndex = 0
        '
        'lblTekiyoConditions
        '
        Me.lblTekiyoConditions.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyoConditions.Location = New System.Drawing.Point(6, 220)
        Me.lblTekiyoConditions.Name = "lblTekiyoConditions"
        Me.lblTekiyoConditions.Size = New System.Drawing.Size(141, 20)
        Me.lblTekiyoConditions.TabIndex = 75
        Me.lblTekiyoConditions.TabStop = False
        Me.lblTekiyoConditions.Text = "摘要設定条件"
        '
        'cboTekiyoConditions
        '
        Me.cboTekiyoConditions.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboTekiyoConditions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTekiyoConditions.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboTekiyoConditions.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "摘要に 指定文字 を設定する", Nothing, "摘要に 指定文字 を設定する", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "摘要の前方に 指定文字 を追加する", Nothing, "摘要の前方に 指定文字 を追加する", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "摘要の後方に 指定文字 を追加する", Nothing, "摘要の後方に 指定文字 を追加する", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboTekiyoConditions.Location = New System.Drawing.Point(153, 219)
        Me.cboTekiyoConditions.MaxLength = 20
        Me.cboTekiyoConditions.Name = "cboTekiyoConditions"
        Me.cboTekiyoConditions.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboTekiyoConditions.Size = New System.Drawing.Size(292, 20)
        Me.cboTekiyoConditions.TabIndex = 7
        Me.cboTekiyoConditions.Value = ""
        '
        'lblTekiyo
        '
        Me.lblTekiyo.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyo.Location = New System.Drawing.Point(6, 178)
        Me.lblTekiyo.Name = "lblTekiyo"
        Me.lblTekiyo.Size = New System.Drawing.Size(141, 20)
        Me.lblTekiyo.TabIndex = 72
        Me.lblTekiyo.TabStop = False
        Me.lblTekiyo.Text = "摘要"
        '
        'lblKamokuHojo
        '
        Me.lblKamokuHojo.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamokuHojo.Location = New System.Drawing.Point(6, 22)
        Me.lblKamokuHojo.Name = "lblKamokuHojo"
        Me.lblKamokuHojo.Size = New System.Drawing.Size(141, 20)
        Me.lblKamokuHojo.TabIndex = 68
        Me.lblKamokuHojo.TabStop = False
        Me.lblKamokuHojo.Text = "科目"
        '
        'frmZaiFtSetMappingBankFile
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.AutoScroll = False
        Me.ClientSize = New System.Drawing.Size(494, 566)
        Me.Controls.Add(Me.gpbConditions)
        Me.Controls.Add(Me.gpbSettingContents)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(510, 605)
        Me.MinimizeBox = False
        Me.Name = "frmZaiFtSetMappingBankFile"
        Me.Text = "科目マッピング設定登録"
        CType(Me.cboInOutKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbConditions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbConditions.ResumeLayout(False)
        Me.gpbConditions.PerformLayout()
        Me.flpConditions.ResumeLayout(False)
        Me.pnlAccountKamoku.ResumeLayout(False)
        Me.pnlInOutKbn.ResumeLayout(False)
        Me.pnlRiyoStoreName.ResumeLayout(False)
        Me.pnlRiyoStoreConditions.ResumeLayout(False)
        CType(Me.cboRiyoStoreConditions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSummary.ResumeLayout(False)
        Me.pnlSummaryConditions.ResumeLayout(False)
        CType(Me.cboSummaryConditions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbSettingContents, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSettingContents.ResumeLayout(False)
        CType(Me.cboTokurei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTekiyoConditions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblInOutKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbConditions As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblSummaryConditions As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents cboSummaryConditions As Framework.UI.JalnorexComboEditor
    Friend WithEvents lblSummary As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtSummary As Zai.Fw.UI.ZaiFwTekiyoTextEditor
    Private WithEvents uclAccountKamokuHojo As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents lblAccountKamokuHojo As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtRiyoStoreName As Zai.Fw.UI.ZaiFwTekiyoTextEditor
    Friend WithEvents lblRiyoStoreConditions As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents cboRiyoStoreConditions As Framework.UI.JalnorexComboEditor
    Friend WithEvents lblRiyoStoreName As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents btnCancel As Framework.UI.JalnorexButton
    Friend WithEvents btnOK As Framework.UI.JalnorexButton
    Friend WithEvents gpbSettingContents As Framework.UI.JalnorexGroupBox
    Friend WithEvents cboSeikyuKbn As Zai.Fw.UI.ZaiFwSeikyuKbnComboEditor
    Friend WithEvents cboZeiritsuKbn As Zai.Fw.UI.ZaiFwZeiRitsuKbnComboEditor
    Friend WithEvents uclKazeiKbn As Zai.Fw.UI.ZaiFwKazeiKbnTextEditor
    Friend WithEvents lblSeikyuKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblZeiritsuKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblKazeiKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblTokurei As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents cboTokurei As Framework.UI.JalnorexComboEditor
    Friend WithEvents txtTekiyo As Zai.Fw.UI.ZaiFwTekiyoTextEditor
    Friend WithEvents uclBumon As Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents lblBumon As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKamokuHojo As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents lblTekiyoConditions As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents cboTekiyoConditions As Framework.UI.JalnorexComboEditor
    Friend WithEvents lblTekiyo As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblKamokuHojo As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents flpConditions As Framework.UI.JalnorexFlowLayoutPanel
    Friend WithEvents pnlAccountKamoku As Framework.UI.JalnorexPanel
    Friend WithEvents pnlInOutKbn As Framework.UI.JalnorexPanel
    Friend WithEvents pnlRiyoStoreName As Framework.UI.JalnorexPanel
    Friend WithEvents pnlRiyoStoreConditions As Framework.UI.JalnorexPanel
    Friend WithEvents pnlSummary As Framework.UI.JalnorexPanel
    Friend WithEvents pnlSummaryConditions As Framework.UI.JalnorexPanel
    Friend WithEvents lblInputKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents cboInputKbn As Zai.Fw.UI.ZaiFwInputKbnComboEditor
    Private WithEvents cboInOutKbn As Framework.UI.JalnorexComboEditor
End Class
