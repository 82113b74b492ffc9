Partial Class frmZaiMsShiwakeJishoShiwakeSearchShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームは、Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiMsShiwakeJishoShiwakeSearchShiji))
        Me.JalnorexLabel1 = New Framework.UI.JalnorexLabel
        Me.gpbShiborikomi1 = New Framework.UI.JalnorexGroupBox
        Me.pnlOutputKbn = New Framework.UI.JalnorexPanel
        Me.optOutputKbn0 = New Framework.UI.JalnorexRadioButton
        Me.optOutputKbn1 = New Framework.UI.JalnorexRadioButton
        Me.uclOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlKessanShiwakeKbn = New Framework.UI.JalnorexPanel
        Me.optKessanShiwakeKbn0 = New Framework.UI.JalnorexRadioButton
        Me.optKessanShiwakeKbn1 = New Framework.UI.JalnorexRadioButton
        Me.optKessanShiwakeKbn2 = New Framework.UI.JalnorexRadioButton
        Me.uclKariKamokuHojoFrom = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
        Me.txtFromDenpyoMonth = New Framework.UI.JalnorexNumericEditor
        Me.uclKessanShiwakeKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclKashiKamokuHojo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclKariKamokuHojo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclDenpyoDate = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.lblFromDenpyoMonth = New Framework.UI.JalnorexLabel
        Me.lblFromDenpyoDay = New Framework.UI.JalnorexLabel
        Me.txtFromDenpyoDay = New Framework.UI.JalnorexNumericEditor
        Me.lblFromToDenpyoDate = New Framework.UI.JalnorexLabel
        Me.lblToDenpyoMonth = New Framework.UI.JalnorexLabel
        Me.txtToDenpyoMonth = New Framework.UI.JalnorexNumericEditor
        Me.txtToDenpyoDay = New Framework.UI.JalnorexNumericEditor
        Me.lblToDenpyoDay = New Framework.UI.JalnorexLabel
        Me.lblKariKamokuHojoFromTo = New Framework.UI.JalnorexLabel
        Me.uclKariKamokuHojoTo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
        Me.uclKashiKamokuHojoFrom = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
        Me.lblKashiKamokuHojoFromTo = New Framework.UI.JalnorexLabel
        Me.uclKashiKamokuHojoTo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
        Me.pnlKariRonriKbn = New Framework.UI.JalnorexPanel
        Me.optKariRonriKbn0 = New Framework.UI.JalnorexRadioButton
        Me.optKariRonriKbn1 = New Framework.UI.JalnorexRadioButton
        Me.gpbShiborikomi2 = New Framework.UI.JalnorexGroupBox
        Me.uclDenpyoNumber = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.txtDenpyoNumberFrom = New Framework.UI.JalnorexNumericEditor
        Me.lblDenpyoNumberFrom = New Framework.UI.JalnorexLabel
        Me.lblDenpyoNumberFromTo = New Framework.UI.JalnorexLabel
        Me.txtDenpyoNumberTo = New Framework.UI.JalnorexNumericEditor
        Me.lblDenpyoNumberTo = New Framework.UI.JalnorexLabel
        Me.lblBumonCodeFromTo = New Framework.UI.JalnorexLabel
        Me.uclBumonCodeFrom = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
        Me.cboBumonKariKashiKbn = New Framework.UI.JalnorexComboEditor
        Me.txtTekiyo3 = New Framework.UI.JalnorexTextEditor
        Me.txtTekiyo2 = New Framework.UI.JalnorexTextEditor
        Me.txtTekiyo1 = New Framework.UI.JalnorexTextEditor
        Me.uclBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclTekiyo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclBumonCodeTo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
        Me.pnlTekiyoRonriKbn = New Framework.UI.JalnorexPanel
        Me.optTekiyoRonriKbn0 = New Framework.UI.JalnorexRadioButton
        Me.optTekiyoRonriKbn1 = New Framework.UI.JalnorexRadioButton
        Me.picTekiyo = New Framework.UI.JalnorexPictureBox
        CType(Me.gpbShiborikomi1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiborikomi1.SuspendLayout()
        Me.pnlOutputKbn.SuspendLayout()
        Me.pnlKessanShiwakeKbn.SuspendLayout()
        CType(Me.txtFromDenpyoMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromDenpyoDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToDenpyoMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToDenpyoDay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKariRonriKbn.SuspendLayout()
        CType(Me.gpbShiborikomi2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiborikomi2.SuspendLayout()
        CType(Me.txtDenpyoNumberFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDenpyoNumberTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBumonKariKashiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTekiyo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTekiyo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTekiyo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTekiyoRonriKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.Size = New System.Drawing.Size(1016, 37)
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.SF12KeyText = ""
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Location = New System.Drawing.Point(910, 579)
        Me.btnBaseAffirmation.TabIndex = 20
        '
        'JalnorexLabel1
        '
        Me.JalnorexLabel1.Location = New System.Drawing.Point(296, 138)
        Me.JalnorexLabel1.Name = "JalnorexLabel1"
        Me.JalnorexLabel1.Size = New System.Drawing.Size(24, 20)
        Me.JalnorexLabel1.TabIndex = 0
        '
        'gpbShiborikomi1
        '
        Me.gpbShiborikomi1.Controls.Add(Me.pnlOutputKbn)
        Me.gpbShiborikomi1.Controls.Add(Me.uclOutputKbn)
        Me.gpbShiborikomi1.Controls.Add(Me.pnlKessanShiwakeKbn)
        Me.gpbShiborikomi1.Controls.Add(Me.uclKariKamokuHojoFrom)
        Me.gpbShiborikomi1.Controls.Add(Me.txtFromDenpyoMonth)
        Me.gpbShiborikomi1.Controls.Add(Me.uclKessanShiwakeKbn)
        Me.gpbShiborikomi1.Controls.Add(Me.uclKashiKamokuHojo)
        Me.gpbShiborikomi1.Controls.Add(Me.uclKariKamokuHojo)
        Me.gpbShiborikomi1.Controls.Add(Me.uclDenpyoDate)
        Me.gpbShiborikomi1.Controls.Add(Me.lblFromDenpyoMonth)
        Me.gpbShiborikomi1.Controls.Add(Me.lblFromDenpyoDay)
        Me.gpbShiborikomi1.Controls.Add(Me.txtFromDenpyoDay)
        Me.gpbShiborikomi1.Controls.Add(Me.lblFromToDenpyoDate)
        Me.gpbShiborikomi1.Controls.Add(Me.lblToDenpyoMonth)
        Me.gpbShiborikomi1.Controls.Add(Me.txtToDenpyoMonth)
        Me.gpbShiborikomi1.Controls.Add(Me.txtToDenpyoDay)
        Me.gpbShiborikomi1.Controls.Add(Me.lblToDenpyoDay)
        Me.gpbShiborikomi1.Controls.Add(Me.lblKariKamokuHojoFromTo)
        Me.gpbShiborikomi1.Controls.Add(Me.uclKariKamokuHojoTo)
        Me.gpbShiborikomi1.Controls.Add(Me.uclKashiKamokuHojoFrom)
        Me.gpbShiborikomi1.Controls.Add(Me.lblKashiKamokuHojoFromTo)
        Me.gpbShiborikomi1.Controls.Add(Me.uclKashiKamokuHojoTo)
        Me.gpbShiborikomi1.Controls.Add(Me.pnlKariRonriKbn)
        Me.gpbShiborikomi1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance31.ForeColor = System.Drawing.Color.Blue
        Me.gpbShiborikomi1.HeaderAppearance = appearance31
        Me.gpbShiborikomi1.Location = New System.Drawing.Point(BumonKariKashiKbn, 44)
        Me.gpbShiborikomi1.Name = "gpbShiborikomi1"
        Me.gpbShiborikomi1.Size = New System.Drawing.Size(512, 152)
        Me.gpbShiborikomi1.TabIndex = 0
        Me.gpbShiborikomi1.Text = "絞込み項目１"
        '
        'pnlOutputKbn
        '
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn0)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn1)
        Me.pnlOutputKbn.Location = New System.Drawing.Point(128, 25)
        Me.pnlOutputKbn.Name = "pnlOutputKbn"
        Me.pnlOutputKbn.Size = New System.Drawing.Size(120, 20)
        Me.pnlOutputKbn.TabIndex = 0
        '
        'optOutputKbn0
        '
        Me.optOutputKbn0.Checked = True
        Me.optOutputKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optOutputKbn0.Name = "optOutputKbn0"
        Me.optOutputKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optOutputKbn0.TabIndex = 0
        Me.optOutputKbn0.TabStop = True
        Me.optOutputKbn0.Text = "当期"
        '
        'optOutputKbn1
        '
        Me.optOutputKbn1.Location = New System.Drawing.Point(64, 0)
        Me.optOutputKbn1.Name = "optOutputKbn1"
        Me.optOutputKbn1.Size = New System.Drawing.Size(54, 20)
        Me.optOutputKbn1.TabIndex = 1
        Me.optOutputKbn1.Text = "翌期"
        '
        'uclOutputKbn
        '
        Me.uclOutputKbn.Location = New System.Drawing.Point(BumonKariKashiKbn, 23)
        Me.uclOutputKbn.Name = "uclOutputKbn"
        Me.uclOutputKbn.Size = New System.Drawing.Size(104, 20)
        Me.uclOutputKbn.TabIndex = 25
        Me.uclOutputKbn.TabStop = False
        Me.uclOutputKbn.Text = "出力区分"
        '
        'pnlKessanShiwakeKbn
        '
        Me.pnlKessanShiwakeKbn.Controls.Add(Me.optKessanShiwakeKbn0)
        Me.pnlKessanShiwakeKbn.Controls.Add(Me.optKessanShiwakeKbn1)
        Me.pnlKessanShiwakeKbn.Controls.Add(Me.optKessanShiwakeKbn2)
        Me.pnlKessanShiwakeKbn.Location = New System.Drawing.Point(128, 120)
        Me.pnlKessanShiwakeKbn.Name = "pnlKessanShiwakeKbn"
        Me.pnlKessanShiwakeKbn.Size = New System.Drawing.Size(264, 20)
        Me.pnlKessanShiwakeKbn.TabIndex = 10
        '
        'optKessanShiwakeKbn0
        '
        Me.optKessanShiwakeKbn0.Checked = True
        Me.optKessanShiwakeKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optKessanShiwakeKbn0.Name = "optKessanShiwakeKbn0"
        Me.optKessanShiwakeKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optKessanShiwakeKbn0.TabIndex = 0
        Me.optKessanShiwakeKbn0.TabStop = True
        Me.optKessanShiwakeKbn0.Text = "含む"
        '
        'optKessanShiwakeKbn1
        '
        Me.optKessanShiwakeKbn1.Location = New System.Drawing.Point(64, 0)
        Me.optKessanShiwakeKbn1.Name = "optKessanShiwakeKbn1"
        Me.optKessanShiwakeKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optKessanShiwakeKbn1.TabIndex = 1
        Me.optKessanShiwakeKbn1.Text = "含まない"
        '
        'optKessanShiwakeKbn2
        '
        Me.optKessanShiwakeKbn2.Location = New System.Drawing.Point(152, 0)
        Me.optKessanShiwakeKbn2.Name = "optKessanShiwakeKbn2"
        Me.optKessanShiwakeKbn2.Size = New System.Drawing.Size(112, 20)
        Me.optKessanShiwakeKbn2.TabIndex = 2
        Me.optKessanShiwakeKbn2.Text = "決算仕訳のみ"
        '
        'uclKariKamokuHojoFrom
        '
        Me.uclKariKamokuHojoFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclKariKamokuHojoFrom.HojoGuideData = Nothing
        Me.uclKariKamokuHojoFrom.HojoModified = False
        Me.uclKariKamokuHojoFrom.IsObeyUseSpaceHojo = False
        Me.uclKariKamokuHojoFrom.KamokuGuideData = Nothing
        Me.uclKariKamokuHojoFrom.KamokuModified = False
        Me.uclKariKamokuHojoFrom.Location = New System.Drawing.Point(128, 72)
        Me.uclKariKamokuHojoFrom.Name = "uclKariKamokuHojoFrom"
        Me.uclKariKamokuHojoFrom.Size = New System.Drawing.Size(96, 20)
        Me.uclKariKamokuHojoFrom.TabIndex = 5
        '
        'txtFromDenpyoMonth
        '
        Me.txtFromDenpyoMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromDenpyoMonth.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtFromDenpyoMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromDenpyoMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFromDenpyoMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromDenpyoMonth.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromDenpyoMonth.Location = New System.Drawing.Point(128, 48)
        Me.txtFromDenpyoMonth.MaxValue = New Decimal(New Integer() {KessanTsuki, 0, 0, 0})
        Me.txtFromDenpyoMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromDenpyoMonth.Name = "txtFromDenpyoMonth"
        Me.txtFromDenpyoMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.SelectNextControl, GrapeCity.Win.Input.KeyActions.SelectPrevControl})
        Me.txtFromDenpyoMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtFromDenpyoMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFromDenpyoMonth.TabIndex = 1
        Me.txtFromDenpyoMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFromDenpyoMonth.Value = Nothing
        '
        'uclKessanShiwakeKbn
        '
        Me.uclKessanShiwakeKbn.Location = New System.Drawing.Point(BumonKariKashiKbn, 120)
        Me.uclKessanShiwakeKbn.Name = "uclKessanShiwakeKbn"
        Me.uclKessanShiwakeKbn.Size = New System.Drawing.Size(104, 20)
        Me.uclKessanShiwakeKbn.TabIndex = 21
        Me.uclKessanShiwakeKbn.TabStop = False
        Me.uclKessanShiwakeKbn.Text = "決算仕訳"
        '
        'uclKashiKamokuHojo
        '
        Me.uclKashiKamokuHojo.Location = New System.Drawing.Point(BumonKariKashiKbn, 96)
        Me.uclKashiKamokuHojo.Name = "uclKashiKamokuHojo"
        Me.uclKashiKamokuHojo.Size = New System.Drawing.Size(104, 20)
        Me.uclKashiKamokuHojo.TabIndex = 17
        Me.uclKashiKamokuHojo.TabStop = False
        Me.uclKashiKamokuHojo.Text = "貸方科目"
        '
        'uclKariKamokuHojo
        '
        Me.uclKariKamokuHojo.Location = New System.Drawing.Point(BumonKariKashiKbn, 72)
        Me.uclKariKamokuHojo.Name = "uclKariKamokuHojo"
        Me.uclKariKamokuHojo.Size = New System.Drawing.Size(104, 20)
        Me.uclKariKamokuHojo.TabIndex = 12
        Me.uclKariKamokuHojo.TabStop = False
        Me.uclKariKamokuHojo.Text = "借方科目"
        '
        'uclDenpyoDate
        '
        Me.uclDenpyoDate.Location = New System.Drawing.Point(BumonKariKashiKbn, 48)
        Me.uclDenpyoDate.Name = "uclDenpyoDate"
        Me.uclDenpyoDate.Size = New System.Drawing.Size(104, 20)
        Me.uclDenpyoDate.TabIndex = 2
        Me.uclDenpyoDate.TabStop = False
        Me.uclDenpyoDate.Text = "日付"
        '
        'lblFromDenpyoMonth
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblFromDenpyoMonth.Appearance = appearance1
        Me.lblFromDenpyoMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblFromDenpyoMonth.Location = New System.Drawing.Point(152, 48)
        Me.lblFromDenpyoMonth.Name = "lblFromDenpyoMonth"
        Me.lblFromDenpyoMonth.Size = New System.Drawing.Size(24, 20)
        Me.lblFromDenpyoMonth.TabIndex = 4
        Me.lblFromDenpyoMonth.Text = "月"
        '
        'lblFromDenpyoDay
        '
        appearance28.TextVAlignAsString = "Middle"
        Me.lblFromDenpyoDay.Appearance = appearance28
        Me.lblFromDenpyoDay.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblFromDenpyoDay.Location = New System.Drawing.Point(200, 48)
        Me.lblFromDenpyoDay.Name = "lblFromDenpyoDay"
        Me.lblFromDenpyoDay.Size = New System.Drawing.Size(24, 20)
        Me.lblFromDenpyoDay.TabIndex = 6
        Me.lblFromDenpyoDay.Text = "日"
        '
        'txtFromDenpyoDay
        '
        Me.txtFromDenpyoDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromDenpyoDay.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtFromDenpyoDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromDenpyoDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFromDenpyoDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromDenpyoDay.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromDenpyoDay.Location = New System.Drawing.Point(176, 48)
        Me.txtFromDenpyoDay.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtFromDenpyoDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromDenpyoDay.Name = "txtFromDenpyoDay"
        Me.txtFromDenpyoDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.SelectNextControl, GrapeCity.Win.Input.KeyActions.SelectPrevControl})
        Me.txtFromDenpyoDay.Size = New System.Drawing.Size(24, 20)
        Me.txtFromDenpyoDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFromDenpyoDay.TabIndex = 2
        Me.txtFromDenpyoDay.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFromDenpyoDay.Value = Nothing
        '
        'lblFromToDenpyoDate
        '
        appearance29.TextHAlignAsString = "Center"
        appearance29.TextVAlignAsString = "Middle"
        Me.lblFromToDenpyoDate.Appearance = appearance29
        Me.lblFromToDenpyoDate.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblFromToDenpyoDate.Location = New System.Drawing.Point(224, 48)
        Me.lblFromToDenpyoDate.Name = "lblFromToDenpyoDate"
        Me.lblFromToDenpyoDate.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToDenpyoDate.TabIndex = 7
        Me.lblFromToDenpyoDate.Text = "～"
        '
        'lblToDenpyoMonth
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.lblToDenpyoMonth.Appearance = appearance2
        Me.lblToDenpyoMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblToDenpyoMonth.Location = New System.Drawing.Point(272, 48)
        Me.lblToDenpyoMonth.Name = "lblToDenpyoMonth"
        Me.lblToDenpyoMonth.Size = New System.Drawing.Size(24, 20)
        Me.lblToDenpyoMonth.TabIndex = 9
        Me.lblToDenpyoMonth.Text = "月"
        '
        'txtToDenpyoMonth
        '
        Me.txtToDenpyoMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToDenpyoMonth.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtToDenpyoMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToDenpyoMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtToDenpyoMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToDenpyoMonth.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToDenpyoMonth.Location = New System.Drawing.Point(248, 48)
        Me.txtToDenpyoMonth.MaxValue = New Decimal(New Integer() {KessanTsuki, 0, 0, 0})
        Me.txtToDenpyoMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToDenpyoMonth.Name = "txtToDenpyoMonth"
        Me.txtToDenpyoMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.SelectNextControl, GrapeCity.Win.Input.KeyActions.SelectPrevControl})
        Me.txtToDenpyoMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtToDenpyoMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtToDenpyoMonth.TabIndex = 3
        Me.txtToDenpyoMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtToDenpyoMonth.Value = Nothing
        '
        'txtToDenpyoDay
        '
        Me.txtToDenpyoDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToDenpyoDay.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtToDenpyoDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToDenpyoDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtToDenpyoDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToDenpyoDay.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToDenpyoDay.Location = New System.Drawing.Point(296, 48)
        Me.txtToDenpyoDay.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtToDenpyoDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToDenpyoDay.Name = "txtToDenpyoDay"
        Me.txtToDenpyoDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.SelectNextControl, GrapeCity.Win.Input.KeyActions.SelectPrevControl})
        Me.txtToDenpyoDay.Size = New System.Drawing.Size(24, 20)
        Me.txtToDenpyoDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtToDenpyoDay.TabIndex = 4
        Me.txtToDenpyoDay.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtToDenpyoDay.Value = Nothing
        '
        'lblToDenpyoDay
        '
        appearance3.TextVAlignAsString = "Middle"
        Me.lblToDenpyoDay.Appearance = appearance3
        Me.lblToDenpyoDay.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblToDenpyoDay.Location = New System.Drawing.Point(320, 48)
        Me.lblToDenpyoDay.Name = "lblToDenpyoDay"
        Me.lblToDenpyoDay.Size = New System.Drawing.Size(24, 20)
        Me.lblToDenpyoDay.TabIndex = 11
        Me.lblToDenpyoDay.Text = "日"
        '
        'lblKariKamokuHojoFromTo
        '
        appearance32.TextHAlignAsString = "Center"
        appearance32.TextVAlignAsString = "Middle"
        Me.lblKariKamokuHojoFromTo.Appearance = appearance32
        Me.lblKariKamokuHojoFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblKariKamokuHojoFromTo.Location = New System.Drawing.Point(224, 72)
        Me.lblKariKamokuHojoFromTo.Name = "lblKariKamokuHojoFromTo"
        Me.lblKariKamokuHojoFromTo.Size = New System.Drawing.Size(24, 20)
        Me.lblKariKamokuHojoFromTo.TabIndex = 14
        Me.lblKariKamokuHojoFromTo.Text = "～"
        '
        'uclKariKamokuHojoTo
        '
        Me.uclKariKamokuHojoTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclKariKamokuHojoTo.HojoGuideData = Nothing
        Me.uclKariKamokuHojoTo.HojoModified = False
        Me.uclKariKamokuHojoTo.IsObeyUseSpaceHojo = False
        Me.uclKariKamokuHojoTo.KamokuGuideData = Nothing
        Me.uclKariKamokuHojoTo.KamokuModified = False
        Me.uclKariKamokuHojoTo.Location = New System.Drawing.Point(248, 72)
        Me.uclKariKamokuHojoTo.Name = "uclKariKamokuHojoTo"
        Me.uclKariKamokuHojoTo.Size = New System.Drawing.Size(96, 20)
        Me.uclKariKamokuHojoTo.TabIndex = 6
        '
        'uclKashiKamokuHojoFrom
        '
        Me.uclKashiKamokuHojoFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclKashiKamokuHojoFrom.HojoGuideData = Nothing
        Me.uclKashiKamokuHojoFrom.HojoModified = False
        Me.uclKashiKamokuHojoFrom.IsObeyUseSpaceHojo = False
        Me.uclKashiKamokuHojoFrom.KamokuGuideData = Nothing
        Me.uclKashiKamokuHojoFrom.KamokuModified = False
        Me.uclKashiKamokuHojoFrom.Location = New System.Drawing.Point(128, 96)
        Me.uclKashiKamokuHojoFrom.Name = "uclKashiKamokuHojoFrom"
        Me.uclKashiKamokuHojoFrom.Size = New System.Drawing.Size(96, 20)
        Me.uclKashiKamokuHojoFrom.TabIndex = 8
        '
        'lblKashiKamokuHojoFromTo
        '
        appearance27.TextHAlignAsString = "Center"
        appearance27.TextVAlignAsString = "Middle"
        Me.lblKashiKamokuHojoFromTo.Appearance = appearance27
        Me.lblKashiKamokuHojoFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblKashiKamokuHojoFromTo.Location = New System.Drawing.Point(224, 96)
        Me.lblKashiKamokuHojoFromTo.Name = "lblKashiKamokuHojoFromTo"
        Me.lblKashiKamokuHojoFromTo.Size = New System.Drawing.Size(24, 20)
        Me.lblKashiKamokuHojoFromTo.TabIndex = 19
        Me.lblKashiKamokuHojoFromTo.Text = "～"
        '
        'uclKashiKamokuHojoTo
        '
        Me.uclKashiKamokuHojoTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclKashiKamokuHojoTo.HojoGuideData = Nothing
        Me.uclKashiKamokuHojoTo.HojoModified = False
        Me.uclKashiKamokuHojoTo.IsObeyUseSpaceHojo = False
        Me.uclKashiKamokuHojoTo.KamokuGuideData = Nothing
        Me.uclKashiKamokuHojoTo.KamokuModified = False
        Me.uclKashiKamokuHojoTo.Location = New System.Drawing.Point(248, 96)
        Me.uclKashiKamokuHojoTo.Name = "uclKashiKamokuHojoTo"
        Me.uclKashiKamokuHojoTo.Size = New System.Drawing.Size(96, 20)
        Me.uclKashiKamokuHojoTo.TabIndex = 9
        '
        'pnlKariRonriKbn
        '
        Me.pnlKariRonriKbn.Controls.Add(Me.optKariRonriKbn0)
        Me.pnlKariRonriKbn.Controls.Add(Me.optKariRonriKbn1)
        Me.pnlKariRonriKbn.Location = New System.Drawing.Point(360, 72)
        Me.pnlKariRonriKbn.Name = "pnlKariRonriKbn"
        Me.pnlKariRonriKbn.Size = New System.Drawing.Size(118, 20)
        Me.pnlKariRonriKbn.TabIndex = 7
        '
        'optKariRonriKbn0
        '
        Me.optKariRonriKbn0.Checked = True
        Me.optKariRonriKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optKariRonriKbn0.Name = "optKariRonriKbn0"
        Me.optKariRonriKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optKariRonriKbn0.TabIndex = 0
        Me.optKariRonriKbn0.TabStop = True
        Me.optKariRonriKbn0.Text = "又は"
        '
        'optKariRonriKbn1
        '
        Me.optKariRonriKbn1.Location = New System.Drawing.Point(64, 0)
        Me.optKariRonriKbn1.Name = "optKariRonriKbn1"
        Me.optKariRonriKbn1.Size = New System.Drawing.Size(51, 20)
        Me.optKariRonriKbn1.TabIndex = 1
        Me.optKariRonriKbn1.Text = "且つ"
        '
        'gpbShiborikomi2
        '
        Me.gpbShiborikomi2.Controls.Add(Me.uclDenpyoNumber)
        Me.gpbShiborikomi2.Controls.Add(Me.txtDenpyoNumberFrom)
        Me.gpbShiborikomi2.Controls.Add(Me.lblDenpyoNumberFrom)
        Me.gpbShiborikomi2.Controls.Add(Me.lblDenpyoNumberFromTo)
        Me.gpbShiborikomi2.Controls.Add(Me.txtDenpyoNumberTo)
        Me.gpbShiborikomi2.Controls.Add(Me.lblDenpyoNumberTo)
        Me.gpbShiborikomi2.Controls.Add(Me.lblBumonCodeFromTo)
        Me.gpbShiborikomi2.Controls.Add(Me.uclBumonCodeFrom)
        Me.gpbShiborikomi2.Controls.Add(Me.cboBumonKariKashiKbn)
        Me.gpbShiborikomi2.Controls.Add(Me.txtTekiyo3)
        Me.gpbShiborikomi2.Controls.Add(Me.txtTekiyo2)
        Me.gpbShiborikomi2.Controls.Add(Me.txtTekiyo1)
        Me.gpbShiborikomi2.Controls.Add(Me.uclBumonCode)
        Me.gpbShiborikomi2.Controls.Add(Me.uclTekiyo)
        Me.gpbShiborikomi2.Controls.Add(Me.uclBumonCodeTo)
        Me.gpbShiborikomi2.Controls.Add(Me.pnlTekiyoRonriKbn)
        Me.gpbShiborikomi2.Controls.Add(Me.picTekiyo)
        Me.gpbShiborikomi2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbShiborikomi2.HeaderAppearance = appearance5
        Me.gpbShiborikomi2.Location = New System.Drawing.Point(BumonKariKashiKbn, 202)
        Me.gpbShiborikomi2.Name = "gpbShiborikomi2"
        Me.gpbShiborikomi2.Size = New System.Drawing.Size(616, 152)
        Me.gpbShiborikomi2.TabIndex = 1
        Me.gpbShiborikomi2.Text = "絞込み項目２"
        '
        'uclDenpyoNumber
        '
        Me.uclDenpyoNumber.Location = New System.Drawing.Point(BumonKariKashiKbn, 24)
        Me.uclDenpyoNumber.Name = "uclDenpyoNumber"
        Me.uclDenpyoNumber.Size = New System.Drawing.Size(104, 20)
        Me.uclDenpyoNumber.TabIndex = 84
        Me.uclDenpyoNumber.TabStop = False
        Me.uclDenpyoNumber.Text = "伝票番号"
        '
        'txtDenpyoNumberFrom
        '
        Me.txtDenpyoNumberFrom.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoNumberFrom.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtDenpyoNumberFrom.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtDenpyoNumberFrom.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoNumberFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDenpyoNumberFrom.Format = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtDenpyoNumberFrom.Location = New System.Drawing.Point(128, 24)
        Me.txtDenpyoNumberFrom.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtDenpyoNumberFrom.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoNumberFrom.Name = "txtDenpyoNumberFrom"
        Me.txtDenpyoNumberFrom.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.SelectNextControl, GrapeCity.Win.Input.KeyActions.SelectPrevControl})
        Me.txtDenpyoNumberFrom.Size = New System.Drawing.Size(56, 20)
        Me.txtDenpyoNumberFrom.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoNumberFrom.TabIndex = 11
        Me.txtDenpyoNumberFrom.Value = Nothing
        '
        'lblDenpyoNumberFrom
        '
        appearance4.TextVAlignAsString = "Middle"
        Me.lblDenpyoNumberFrom.Appearance = appearance4
        Me.lblDenpyoNumberFrom.Location = New System.Drawing.Point(184, 24)
        Me.lblDenpyoNumberFrom.Name = "lblDenpyoNumberFrom"
        Me.lblDenpyoNumberFrom.Size = New System.Drawing.Size(24, 20)
        Me.lblDenpyoNumberFrom.TabIndex = 86
        Me.lblDenpyoNumberFrom.Text = "番"
        '
        'lblDenpyoNumberFromTo
        '
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblDenpyoNumberFromTo.Appearance = appearance9
        Me.lblDenpyoNumberFromTo.Location = New System.Drawing.Point(208, 24)
        Me.lblDenpyoNumberFromTo.Name = "lblDenpyoNumberFromTo"
        Me.lblDenpyoNumberFromTo.Size = New System.Drawing.Size(24, 20)
        Me.lblDenpyoNumberFromTo.TabIndex = 87
        Me.lblDenpyoNumberFromTo.Text = "～"
        '
        'txtDenpyoNumberTo
        '
        Me.txtDenpyoNumberTo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoNumberTo.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtDenpyoNumberTo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtDenpyoNumberTo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoNumberTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDenpyoNumberTo.Format = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtDenpyoNumberTo.Location = New System.Drawing.Point(232, 24)
        Me.txtDenpyoNumberTo.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtDenpyoNumberTo.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoNumberTo.Name = "txtDenpyoNumberTo"
        Me.txtDenpyoNumberTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.IncrementToMaxValue, GrapeCity.Win.Input.KeyActions.SelectNextControl, GrapeCity.Win.Input.KeyActions.SelectPrevControl})
        Me.txtDenpyoNumberTo.Size = New System.Drawing.Size(56, 20)
        Me.txtDenpyoNumberTo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoNumberTo.TabIndex = 12
        Me.txtDenpyoNumberTo.Value = Nothing
        '
        'lblDenpyoNumberTo
        '
        appearance22.TextVAlignAsString = "Middle"
        Me.lblDenpyoNumberTo.Appearance = appearance22
        Me.lblDenpyoNumberTo.Location = New System.Drawing.Point(288, 24)
        Me.lblDenpyoNumberTo.Name = "lblDenpyoNumberTo"
        Me.lblDenpyoNumberTo.Size = New System.Drawing.Size(24, 20)
        Me.lblDenpyoNumberTo.TabIndex = 89
        Me.lblDenpyoNumberTo.Text = "番"
        '
        'lblBumonCodeFromTo
        '
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblBumonCodeFromTo.Appearance = appearance13
        Me.lblBumonCodeFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblBumonCodeFromTo.Location = New System.Drawing.Point(280, 120)
        Me.lblBumonCodeFromTo.Name = "lblBumonCodeFromTo"
        Me.lblBumonCodeFromTo.Size = New System.Drawing.Size(24, 20)
        Me.lblBumonCodeFromTo.TabIndex = 19
        Me.lblBumonCodeFromTo.Text = "～"
        '
        'uclBumonCodeFrom
        '
        Me.uclBumonCodeFrom.BumonLevel = 0
        Me.uclBumonCodeFrom.GuideData = Nothing
        Me.uclBumonCodeFrom.IsHasseiBumon = False
        Me.uclBumonCodeFrom.IsKyotsuhiBumon = False
        Me.uclBumonCodeFrom.IsNinniShukeisaki = False
        Me.uclBumonCodeFrom.Location = New System.Drawing.Point(240, 120)
        Me.uclBumonCodeFrom.MessageID = "Zai_Err_BumonProjectCode"
        Me.uclBumonCodeFrom.Modified = False
        Me.uclBumonCodeFrom.Name = "uclBumonCodeFrom"
        Me.uclBumonCodeFrom.Size = New System.Drawing.Size(40, 20)
        Me.uclBumonCodeFrom.TabIndex = 18
        '
        'cboBumonKariKashiKbn
        '
        Me.cboBumonKariKashiKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Plain
        Me.cboBumonKariKashiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBumonKariKashiKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboBumonKariKashiKbn.Location = New System.Drawing.Point(128, 120)
        Me.cboBumonKariKashiKbn.Name = "cboBumonKariKashiKbn"
        Me.cboBumonKariKashiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectNextControl, GrapeCity.Win.Input.KeyActions.SelectPrevControl})
        Me.cboBumonKariKashiKbn.Size = New System.Drawing.Size(104, 20)
        Me.cboBumonKariKashiKbn.TabIndex = 17
        Me.cboBumonKariKashiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cboBumonKariKashiKbn.Value = ""
        '
        'txtTekiyo3
        '
        Me.txtTekiyo3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtTekiyo3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTekiyo3.Location = New System.Drawing.Point(128, 96)
        Me.txtTekiyo3.MaxLength = 36
        Me.txtTekiyo3.Name = "txtTekiyo3"
        Me.txtTekiyo3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectNextControl, GrapeCity.Win.Input.KeyActions.SelectPrevControl})
        Me.txtTekiyo3.Size = New System.Drawing.Size(264, 20)
        Me.txtTekiyo3.TabIndex = 15
        '
        'txtTekiyo2
        '
        Me.txtTekiyo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtTekiyo2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTekiyo2.Location = New System.Drawing.Point(128, 72)
        Me.txtTekiyo2.MaxLength = 36
        Me.txtTekiyo2.Name = "txtTekiyo2"
        Me.txtTekiyo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectNextControl, GrapeCity.Win.Input.KeyActions.SelectPrevControl})
        Me.txtTekiyo2.Size = New System.Drawing.Size(264, 20)
        Me.txtTekiyo2.TabIndex = 14
        '
        'txtTekiyo1
        '
        Me.txtTekiyo1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtTekiyo1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTekiyo1.Location = New System.Drawing.Point(128, 48)
        Me.txtTekiyo1.MaxLength = 36
        Me.txtTekiyo1.Name = "txtTekiyo1"
        Me.txtTekiyo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectNextControl, GrapeCity.Win.Input.KeyActions.SelectPrevControl})
        Me.txtTekiyo1.Size = New System.Drawing.Size(264, 20)
        Me.txtTekiyo1.TabIndex = KessanTsuki
        '
        'uclBumonCode
        '
        Me.uclBumonCode.Location = New System.Drawing.Point(BumonKariKashiKbn, 120)
        Me.uclBumonCode.Name = "uclBumonCode"
        Me.uclBumonCode.Size = New System.Drawing.Size(104, 20)
        Me.uclBumonCode.TabIndex = BumonKariKashiKbn
        Me.uclBumonCode.TabStop = False
        Me.uclBumonCode.Text = "部門"
        '
        'uclTekiyo
        '
        Me.uclTekiyo.Location = New System.Drawing.Point(BumonKariKashiKbn, 48)
        Me.uclTekiyo.Name = "uclTekiyo"
        Me.uclTekiyo.Size = New System.Drawing.Size(104, 20)
        Me.uclTekiyo.TabIndex = 12
        Me.uclTekiyo.TabStop = False
        Me.uclTekiyo.Text = "摘要"
        '
        'uclBumonCodeTo
        '
        Me.uclBumonCodeTo.BumonLevel = 0
        Me.uclBumonCodeTo.GuideData = Nothing
        Me.uclBumonCodeTo.IsHasseiBumon = False
        Me.uclBumonCodeTo.IsKyotsuhiBumon = False
        Me.uclBumonCodeTo.IsNinniShukeisaki = False
        Me.uclBumonCodeTo.Location = New System.Drawing.Point(304, 120)
        Me.uclBumonCodeTo.MessageID = "Zai_Err_BumonProjectCode"
        Me.uclBumonCodeTo.Modified = False
        Me.uclBumonCodeTo.Name = "uclBumonCodeTo"
        Me.uclBumonCodeTo.Size = New System.Drawing.Size(40, 20)
        Me.uclBumonCodeTo.TabIndex = 19
        '
        'pnlTekiyoRonriKbn
        '
        Me.pnlTekiyoRonriKbn.Controls.Add(Me.optTekiyoRonriKbn0)
        Me.pnlTekiyoRonriKbn.Controls.Add(Me.optTekiyoRonriKbn1)
        Me.pnlTekiyoRonriKbn.Location = New System.Drawing.Point(432, 72)
        Me.pnlTekiyoRonriKbn.Name = "pnlTekiyoRonriKbn"
        Me.pnlTekiyoRonriKbn.Size = New System.Drawing.Size(120, 20)
        Me.pnlTekiyoRonriKbn.TabIndex = BumonKariKashiKbn
        '
        'optTekiyoRonriKbn0
        '
        Me.optTekiyoRonriKbn0.Checked = True
        Me.optTekiyoRonriKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optTekiyoRonriKbn0.Name = "optTekiyoRonriKbn0"
        Me.optTekiyoRonriKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optTekiyoRonriKbn0.TabIndex = 0
        Me.optTekiyoRonriKbn0.TabStop = True
        Me.optTekiyoRonriKbn0.Text = "又は"
        '
        'optTekiyoRonriKbn1
        '
        Me.optTekiyoRonriKbn1.Location = New System.Drawing.Point(64, 0)
        Me.optTekiyoRonriKbn1.Name = "optTekiyoRonriKbn1"
        Me.optTekiyoRonriKbn1.Size = New System.Drawing.Size(54, 20)
        Me.optTekiyoRonriKbn1.TabIndex = 1
        Me.optTekiyoRonriKbn1.Text = "且つ"
        '
        'picTekiyo
        '
        Me.picTekiyo.BorderShadowColor = System.Drawing.Color.Empty
        Me.picTekiyo.Image = CType(resources.GetObject("picTekiyo.Image"), Object)
        Me.picTekiyo.Location = New System.Drawing.Point(400, 48)
        Me.picTekiyo.Name = "picTekiyo"
        Me.picTekiyo.Size = New System.Drawing.Size(24, 68)
        Me.picTekiyo.TabIndex = 9
        '
        'frmZaiMsShiwakeJishoShiwakeSearchShiji
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbShiborikomi2)
        Me.Controls.Add(Me.gpbShiborikomi1)
        Me.Name = "frmZaiMsShiwakeJishoShiwakeSearchShiji"
        Me.Text = "仕訳検索指示"
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbShiborikomi1, 0)
        Me.Controls.SetChildIndex(Me.gpbShiborikomi2, 0)
        CType(Me.gpbShiborikomi1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiborikomi1.ResumeLayout(False)
        Me.pnlOutputKbn.ResumeLayout(False)
        Me.pnlKessanShiwakeKbn.ResumeLayout(False)
        CType(Me.txtFromDenpyoMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromDenpyoDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToDenpyoMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToDenpyoDay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKariRonriKbn.ResumeLayout(False)
        CType(Me.gpbShiborikomi2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiborikomi2.ResumeLayout(False)
        CType(Me.txtDenpyoNumberFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDenpyoNumberTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBumonKariKashiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTekiyoRonriKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
