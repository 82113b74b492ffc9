Partial Class frmZaiSwTekiyoInput
    Inherits Framework.UI.FormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSwTekiyoInput))
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnCancel = New Framework.UI.JalnorexButton()
        Me.btnOK = New Framework.UI.JalnorexButton()
        Me.optTekiyoEntrySaki0 = New Framework.UI.JalnorexRadioButton()
        Me.optTekiyoEntrySaki1 = New Framework.UI.JalnorexRadioButton()
        Me.optTekiyoEntrySaki2 = New Framework.UI.JalnorexRadioButton()
        Me.pnlTekiyoRenso = New Framework.UI.JalnorexPanel()
        Me.gpbTekiyoRensoEntryContent = New Framework.UI.JalnorexGroupBox()
        Me.gpbTekiyoRensoShohizeiKbn = New Framework.UI.JalnorexGroupBox()
        Me.cmbRensoTokurei = New Framework.UI.JalnorexComboEditor()
        Me.lblRensoTokurei = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclTekiyoRensoSeikyu = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclTekiyoRensoZeiRitsu = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclTekiyoRensoInput = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclTekiyoRensoKazei = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclTekiyoRensoKazeiKbn = New Zai.Fw.UI.ZaiFwKazeiKbnTextEditor()
        Me.uclTekiyoRensoZeiRitsuKbn = New Zai.Fw.UI.ZaiFwZeiRitsuKbnComboEditor()
        Me.uclTekiyoRensoSeikyuKbn = New Zai.Fw.UI.ZaiFwSeikyuKbnComboEditor()
        Me.uclTekiyoRensoInputKbn = New Zai.Fw.UI.ZaiFwInputKbnComboEditor()
        Me.txtTekiyoRensoFurigana = New Framework.UI.JalnorexTextEditor()
        Me.uclTekiyoRensoFurigana = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtTekiyoRensoTekiyo = New Framework.UI.JalnorexTextEditor()
        Me.uclTekiyoRensoTekiyo = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlTekiyoRensoEntryKamoku = New Framework.UI.JalnorexPanel()
        Me.optTekiyoRensoKariKashiKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optTekiyoRensoKariKashiKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.uclTekiyoRensoEntryKamoku = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlTekiyoKey = New Framework.UI.JalnorexPanel()
        Me.gpbTekiyoKeyEntryContent = New Framework.UI.JalnorexGroupBox()
        Me.uclTekiyoKey = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtTekiyoKey = New Framework.UI.JalnorexTextEditor()
        Me.gpbTekiyoKeyShohizeiKbn = New Framework.UI.JalnorexGroupBox()
        Me.cmbKeyTokurei = New Framework.UI.JalnorexComboEditor()
        Me.lblKeyTokurei = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclTekiyoKeySeikyu = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclTekiyoKeyZeiRitsu = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclTekiyoKeyInput = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclTekiyoKeyKazei = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlTekiyoKeyKariKashiSelect = New Framework.UI.JalnorexPanel()
        Me.optTekiyoKeyKariKashiKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optTekiyoKeyKariKashiKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.uclTekiyoKeyKariKashiSelect = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclTekiyoKeyKazeiKbn = New Zai.Fw.UI.ZaiFwKazeiKbnTextEditor()
        Me.uclTekiyoKeyZeiRitsuKbn = New Zai.Fw.UI.ZaiFwZeiRitsuKbnComboEditor()
        Me.uclTekiyoKeyInputKbn = New Zai.Fw.UI.ZaiFwInputKbnComboEditor()
        Me.uclTekiyoKeySeikyuKbn = New Zai.Fw.UI.ZaiFwSeikyuKbnComboEditor()
        Me.txtTekiyoKeyFurigana = New Framework.UI.JalnorexTextEditor()
        Me.uclTekiyoKeyFurigana = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtTekiyoKeyTekiyo = New Framework.UI.JalnorexTextEditor()
        Me.uclTekiyoKeyTekiyo = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlTekiyoCode = New Framework.UI.JalnorexPanel()
        Me.gpbTekiyoCodeEntryContent = New Framework.UI.JalnorexGroupBox()
        Me.txtCodeTekiyoID = New Framework.UI.JalnorexNumericEditor()
        Me.uclTekiyoCode = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbTekiyoCodeShohizeiKbn = New Framework.UI.JalnorexGroupBox()
        Me.cmbCodeTokurei = New Framework.UI.JalnorexComboEditor()
        Me.lblCodeTokurei = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclTekiyoCodeSeikyu = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclTekiyoCodeZeiRitsu = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclTekiyoCodeInput = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclTekiyoCodeKazei = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlTekiyoCodeKariKashiSelect = New Framework.UI.JalnorexPanel()
        Me.optTekiyoCodeKariKashiKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optTekiyoCodeKariKashiKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.uclTekiyoCodeKariKashiSelect = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclTekiyoCodeKazeiKbn = New Zai.Fw.UI.ZaiFwKazeiKbnTextEditor()
        Me.uclTekiyoCodeZeiRitsuKbn = New Zai.Fw.UI.ZaiFwZeiRitsuKbnComboEditor()
        Me.uclTekiyoCodeInputKbn = New Zai.Fw.UI.ZaiFwInputKbnComboEditor()
        Me.uclTekiyoCodeSeikyuKbn = New Zai.Fw.UI.ZaiFwSeikyuKbnComboEditor()
        Me.txtTekiyoCodeFurigana = New Framework.UI.JalnorexTextEditor()
        Me.uclTekiyoCodeFurigana = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtTekiyoCodeTekiyo = New Framework.UI.JalnorexTextEditor()
        Me.uclTekiyoCodeTekiyo = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlTekiyoEntrySaki = New Framework.UI.JalnorexPanel()
        Me.uclTekiyoEntrySaki = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.guiTekiyoCode = New Zai.Fw.UI.frmZaiFwGuideBase()
        Me.JalnorexFixGuide1 = New Framework.UI.JalnorexFixGuide()
        Me.pnlTekiyoRenso.SuspendLayout()
        CType(Me.gpbTekiyoRensoEntryContent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTekiyoRensoEntryContent.SuspendLayout()
        CType(Me.gpbTekiyoRensoShohizeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTekiyoRensoShohizeiKbn.SuspendLayout()
        CType(Me.cmbRensoTokurei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTekiyoRensoFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTekiyoRensoTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTekiyoRensoEntryKamoku.SuspendLayout()
        Me.pnlTekiyoKey.SuspendLayout()
        CType(Me.gpbTekiyoKeyEntryContent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTekiyoKeyEntryContent.SuspendLayout()
        CType(Me.txtTekiyoKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbTekiyoKeyShohizeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTekiyoKeyShohizeiKbn.SuspendLayout()
        CType(Me.cmbKeyTokurei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTekiyoKeyKariKashiSelect.SuspendLayout()
        CType(Me.txtTekiyoKeyFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTekiyoKeyTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTekiyoCode.SuspendLayout()
        CType(Me.gpbTekiyoCodeEntryContent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTekiyoCodeEntryContent.SuspendLayout()
        CType(Me.txtCodeTekiyoID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbTekiyoCodeShohizeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTekiyoCodeShohizeiKbn.SuspendLayout()
        CType(Me.cmbCodeTokurei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTekiyoCodeKariKashiSelect.SuspendLayout()
        CType(Me.txtTekiyoCodeFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTekiyoCodeTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTekiyoEntrySaki.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(635, 285)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnOK
        '
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.btnOK.Location = New System.Drawing.Point(541, 284)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'optTekiyoEntrySaki0
        '
        Me.optTekiyoEntrySaki0.Checked = True
        Me.optTekiyoEntrySaki0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTekiyoEntrySaki0.Location = New System.Drawing.Point(112, 0)
        Me.optTekiyoEntrySaki0.Name = "optTekiyoEntrySaki0"
        Me.optTekiyoEntrySaki0.Size = New System.Drawing.Size(88, 20)
        Me.optTekiyoEntrySaki0.TabIndex = 1
        Me.optTekiyoEntrySaki0.TabStop = True
        Me.optTekiyoEntrySaki0.Text = "連想摘要"
        '
        'optTekiyoEntrySaki1
        '
        Me.optTekiyoEntrySaki1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTekiyoEntrySaki1.Location = New System.Drawing.Point(208, 0)
        Me.optTekiyoEntrySaki1.Name = "optTekiyoEntrySaki1"
        Me.optTekiyoEntrySaki1.Size = New System.Drawing.Size(88, 20)
        Me.optTekiyoEntrySaki1.TabIndex = 2
        Me.optTekiyoEntrySaki1.Text = "キー摘要"
        '
        'optTekiyoEntrySaki2
        '
        Me.optTekiyoEntrySaki2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTekiyoEntrySaki2.Location = New System.Drawing.Point(304, 0)
        Me.optTekiyoEntrySaki2.Name = "optTekiyoEntrySaki2"
        Me.optTekiyoEntrySaki2.Size = New System.Drawing.Size(96, 20)
        Me.optTekiyoEntrySaki2.TabIndex = 3
        Me.optTekiyoEntrySaki2.Text = "コード摘要"
        '
        'pnlTekiyoRenso
        '
        Me.pnlTekiyoRenso.Controls.Add(Me.gpbTekiyoRensoEntryContent)
        Me.pnlTekiyoRenso.Location = New System.Drawing.Point(8, 56)
        Me.pnlTekiyoRenso.Name = "pnlTekiyoRenso"
        Me.pnlTekiyoRenso.Size = New System.Drawing.Size(730, 222)
        Me.pnlTekiyoRenso.TabIndex = 4
        '
        'gpbTekiyoRensoEntryContent
        '
        Me.gpbTekiyoRensoEntryContent.Controls.Add(Me.gpbTekiyoRensoShohizeiKbn)
        Me.gpbTekiyoRensoEntryContent.Controls.Add(Me.txtTekiyoRensoFurigana)
        Me.gpbTekiyoRensoEntryContent.Controls.Add(Me.uclTekiyoRensoFurigana)
        Me.gpbTekiyoRensoEntryContent.Controls.Add(Me.txtTekiyoRensoTekiyo)
        Me.gpbTekiyoRensoEntryContent.Controls.Add(Me.uclTekiyoRensoTekiyo)
        Me.gpbTekiyoRensoEntryContent.Controls.Add(Me.pnlTekiyoRensoEntryKamoku)
        Me.gpbTekiyoRensoEntryContent.Controls.Add(Me.uclTekiyoRensoEntryKamoku)
        Me.gpbTekiyoRensoEntryContent.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbTekiyoRensoEntryContent.HeaderAppearance = Appearance1
        Me.gpbTekiyoRensoEntryContent.Location = New System.Drawing.Point(0, 0)
        Me.gpbTekiyoRensoEntryContent.Name = "gpbTekiyoRensoEntryContent"
        Me.gpbTekiyoRensoEntryContent.Size = New System.Drawing.Size(726, 182)
        Me.gpbTekiyoRensoEntryContent.TabIndex = 1
        Me.gpbTekiyoRensoEntryContent.Text = "連想摘要登録内容"
        '
        'gpbTekiyoRensoShohizeiKbn
        '
        Me.gpbTekiyoRensoShohizeiKbn.Controls.Add(Me.cmbRensoTokurei)
        Me.gpbTekiyoRensoShohizeiKbn.Controls.Add(Me.lblRensoTokurei)
        Me.gpbTekiyoRensoShohizeiKbn.Controls.Add(Me.uclTekiyoRensoSeikyu)
        Me.gpbTekiyoRensoShohizeiKbn.Controls.Add(Me.uclTekiyoRensoZeiRitsu)
        Me.gpbTekiyoRensoShohizeiKbn.Controls.Add(Me.uclTekiyoRensoInput)
        Me.gpbTekiyoRensoShohizeiKbn.Controls.Add(Me.uclTekiyoRensoKazei)
        Me.gpbTekiyoRensoShohizeiKbn.Controls.Add(Me.uclTekiyoRensoKazeiKbn)
        Me.gpbTekiyoRensoShohizeiKbn.Controls.Add(Me.uclTekiyoRensoZeiRitsuKbn)
        Me.gpbTekiyoRensoShohizeiKbn.Controls.Add(Me.uclTekiyoRensoSeikyuKbn)
        Me.gpbTekiyoRensoShohizeiKbn.Controls.Add(Me.uclTekiyoRensoInputKbn)
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbTekiyoRensoShohizeiKbn.HeaderAppearance = Appearance2
        Me.gpbTekiyoRensoShohizeiKbn.Location = New System.Drawing.Point(16, 82)
        Me.gpbTekiyoRensoShohizeiKbn.Name = "gpbTekiyoRensoShohizeiKbn"
        Me.gpbTekiyoRensoShohizeiKbn.Size = New System.Drawing.Size(702, 84)
        Me.gpbTekiyoRensoShohizeiKbn.TabIndex = 7
        Me.gpbTekiyoRensoShohizeiKbn.Text = "消費税区分"
        '
        'cmbRensoTokurei
        '
        Me.cmbRensoTokurei.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cmbRensoTokurei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRensoTokurei.Enabled = False
        Me.cmbRensoTokurei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbRensoTokurei.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbRensoTokurei.Location = New System.Drawing.Point(500, 52)
        Me.cmbRensoTokurei.MaxDropDownItems = 16
        Me.cmbRensoTokurei.Name = "cmbRensoTokurei"
        Me.cmbRensoTokurei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrev})
        Me.cmbRensoTokurei.Size = New System.Drawing.Size(190, 20)
        Me.cmbRensoTokurei.TabIndex = 27
        Me.cmbRensoTokurei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.cmbRensoTokurei, GrapeCity.Win.Input.Combo).Value = ""
        '
        'lblRensoTokurei
        '
        Me.lblRensoTokurei.Enabled = False
        Me.lblRensoTokurei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRensoTokurei.Location = New System.Drawing.Point(359, 52)
        Me.lblRensoTokurei.Name = "lblRensoTokurei"
        Me.lblRensoTokurei.Size = New System.Drawing.Size(134, 20)
        Me.lblRensoTokurei.TabIndex = 26
        Me.lblRensoTokurei.TabStop = False
        Me.lblRensoTokurei.Text = "帳簿のみ保存の特例"
        '
        'uclTekiyoRensoSeikyu
        '
        Me.uclTekiyoRensoSeikyu.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoRensoSeikyu.Location = New System.Drawing.Point(515, 24)
        Me.uclTekiyoRensoSeikyu.Name = "uclTekiyoRensoSeikyu"
        Me.uclTekiyoRensoSeikyu.Size = New System.Drawing.Size(84, 20)
        Me.uclTekiyoRensoSeikyu.TabIndex = 7
        Me.uclTekiyoRensoSeikyu.TabStop = False
        Me.uclTekiyoRensoSeikyu.Text = "請求区分"
        '
        'uclTekiyoRensoZeiRitsu
        '
        Me.uclTekiyoRensoZeiRitsu.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoRensoZeiRitsu.Location = New System.Drawing.Point(310, 24)
        Me.uclTekiyoRensoZeiRitsu.Name = "uclTekiyoRensoZeiRitsu"
        Me.uclTekiyoRensoZeiRitsu.Size = New System.Drawing.Size(84, 20)
        Me.uclTekiyoRensoZeiRitsu.TabIndex = 5
        Me.uclTekiyoRensoZeiRitsu.TabStop = False
        Me.uclTekiyoRensoZeiRitsu.Text = "税率区分"
        '
        'uclTekiyoRensoInput
        '
        Me.uclTekiyoRensoInput.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoRensoInput.Location = New System.Drawing.Point(138, 24)
        Me.uclTekiyoRensoInput.Name = "uclTekiyoRensoInput"
        Me.uclTekiyoRensoInput.Size = New System.Drawing.Size(84, 20)
        Me.uclTekiyoRensoInput.TabIndex = 3
        Me.uclTekiyoRensoInput.TabStop = False
        Me.uclTekiyoRensoInput.Text = "入力区分"
        '
        'uclTekiyoRensoKazei
        '
        Me.uclTekiyoRensoKazei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoRensoKazei.Location = New System.Drawing.Point(16, 24)
        Me.uclTekiyoRensoKazei.Name = "uclTekiyoRensoKazei"
        Me.uclTekiyoRensoKazei.Size = New System.Drawing.Size(84, 20)
        Me.uclTekiyoRensoKazei.TabIndex = 1
        Me.uclTekiyoRensoKazei.TabStop = False
        Me.uclTekiyoRensoKazei.Text = "課税区分"
        '
        'uclTekiyoRensoKazeiKbn
        '
        Me.uclTekiyoRensoKazeiKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uclTekiyoRensoKazeiKbn.GuideData = Nothing
        Me.uclTekiyoRensoKazeiKbn.GuideType = "0"
        Me.uclTekiyoRensoKazeiKbn.KazeiType = "0"
        Me.uclTekiyoRensoKazeiKbn.Location = New System.Drawing.Point(108, 24)
        Me.uclTekiyoRensoKazeiKbn.Modified = False
        Me.uclTekiyoRensoKazeiKbn.Name = "uclTekiyoRensoKazeiKbn"
        Me.uclTekiyoRensoKazeiKbn.Size = New System.Drawing.Size(22, 20)
        Me.uclTekiyoRensoKazeiKbn.TabIndex = 2
        Me.uclTekiyoRensoKazeiKbn.Value = Nothing
        '
        'uclTekiyoRensoZeiRitsuKbn
        '
        Me.uclTekiyoRensoZeiRitsuKbn.ForcedUseZeiritsuKbn = CType(resources.GetObject("uclTekiyoRensoZeiRitsuKbn.ForcedUseZeiritsuKbn"), System.Collections.Generic.List(Of String))
        Me.uclTekiyoRensoZeiRitsuKbn.IsUseBeforeTermNewTax = False
        Me.uclTekiyoRensoZeiRitsuKbn.IsUseShiwakeInput = True
        Me.uclTekiyoRensoZeiRitsuKbn.Location = New System.Drawing.Point(402, 24)
        Me.uclTekiyoRensoZeiRitsuKbn.Modified = False
        Me.uclTekiyoRensoZeiRitsuKbn.Name = "uclTekiyoRensoZeiRitsuKbn"
        Me.uclTekiyoRensoZeiRitsuKbn.SelectedItem = Nothing
        Me.uclTekiyoRensoZeiRitsuKbn.ShowTaxAutoSetteiItem = True
        Me.uclTekiyoRensoZeiRitsuKbn.ShowUnknownTax = False
        Me.uclTekiyoRensoZeiRitsuKbn.Size = New System.Drawing.Size(105, 20)
        Me.uclTekiyoRensoZeiRitsuKbn.TabIndex = 6
        Me.uclTekiyoRensoZeiRitsuKbn.ValidDate = New Date(CType(0, Long))
        '
        'uclTekiyoRensoSeikyuKbn
        '
        Me.uclTekiyoRensoSeikyuKbn.IsMaster = True
        Me.uclTekiyoRensoSeikyuKbn.Location = New System.Drawing.Point(607, 24)
        Me.uclTekiyoRensoSeikyuKbn.Modified = False
        Me.uclTekiyoRensoSeikyuKbn.Name = "uclTekiyoRensoSeikyuKbn"
        Me.uclTekiyoRensoSeikyuKbn.SelectedItem = Nothing
        Me.uclTekiyoRensoSeikyuKbn.SelectedText = Nothing
        Me.uclTekiyoRensoSeikyuKbn.Size = New System.Drawing.Size(83, 20)
        Me.uclTekiyoRensoSeikyuKbn.TabIndex = 8
        Me.uclTekiyoRensoSeikyuKbn.TargetDate = New Date(CType(0, Long))
        '
        'uclTekiyoRensoInputKbn
        '
        Me.uclTekiyoRensoInputKbn.Location = New System.Drawing.Point(230, 24)
        Me.uclTekiyoRensoInputKbn.Modified = False
        Me.uclTekiyoRensoInputKbn.Name = "uclTekiyoRensoInputKbn"
        Me.uclTekiyoRensoInputKbn.SelectedItem = Nothing
        Me.uclTekiyoRensoInputKbn.SelectedText = Nothing
        Me.uclTekiyoRensoInputKbn.Size = New System.Drawing.Size(72, 20)
        Me.uclTekiyoRensoInputKbn.TabIndex = 4
        '
        'txtTekiyoRensoFurigana
        '
        Me.txtTekiyoRensoFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTekiyoRensoFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtTekiyoRensoFurigana.Format = "H"
        Me.txtTekiyoRensoFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtTekiyoRensoFurigana.Location = New System.Drawing.Point(512, 52)
        Me.txtTekiyoRensoFurigana.MaxLength = 10
        Me.txtTekiyoRensoFurigana.Name = "txtTekiyoRensoFurigana"
        Me.txtTekiyoRensoFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrev})
        Me.txtTekiyoRensoFurigana.Size = New System.Drawing.Size(88, 20)
        Me.txtTekiyoRensoFurigana.TabIndex = 6
        '
        'uclTekiyoRensoFurigana
        '
        Me.uclTekiyoRensoFurigana.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoRensoFurigana.Location = New System.Drawing.Point(424, 52)
        Me.uclTekiyoRensoFurigana.Name = "uclTekiyoRensoFurigana"
        Me.uclTekiyoRensoFurigana.Size = New System.Drawing.Size(80, 20)
        Me.uclTekiyoRensoFurigana.TabIndex = 5
        Me.uclTekiyoRensoFurigana.TabStop = False
        Me.uclTekiyoRensoFurigana.Text = "フリガナ"
        '
        'txtTekiyoRensoTekiyo
        '
        Me.txtTekiyoRensoTekiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTekiyoRensoTekiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtTekiyoRensoTekiyo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTekiyoRensoTekiyo.Location = New System.Drawing.Point(112, 52)
        Me.txtTekiyoRensoTekiyo.MaxLength = 36
        Me.txtTekiyoRensoTekiyo.Name = "txtTekiyoRensoTekiyo"
        Me.txtTekiyoRensoTekiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrev})
        Me.txtTekiyoRensoTekiyo.Size = New System.Drawing.Size(296, 20)
        Me.txtTekiyoRensoTekiyo.TabIndex = 4
        '
        'uclTekiyoRensoTekiyo
        '
        Me.uclTekiyoRensoTekiyo.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoRensoTekiyo.Location = New System.Drawing.Point(16, 52)
        Me.uclTekiyoRensoTekiyo.Name = "uclTekiyoRensoTekiyo"
        Me.uclTekiyoRensoTekiyo.Size = New System.Drawing.Size(88, 20)
        Me.uclTekiyoRensoTekiyo.TabIndex = 3
        Me.uclTekiyoRensoTekiyo.TabStop = False
        Me.uclTekiyoRensoTekiyo.Text = "摘要内容"
        '
        'pnlTekiyoRensoEntryKamoku
        '
        Me.pnlTekiyoRensoEntryKamoku.Controls.Add(Me.optTekiyoRensoKariKashiKbn1)
        Me.pnlTekiyoRensoEntryKamoku.Controls.Add(Me.optTekiyoRensoKariKashiKbn0)
        Me.pnlTekiyoRensoEntryKamoku.Location = New System.Drawing.Point(112, 24)
        Me.pnlTekiyoRensoEntryKamoku.Name = "pnlTekiyoRensoEntryKamoku"
        Me.pnlTekiyoRensoEntryKamoku.Size = New System.Drawing.Size(192, 20)
        Me.pnlTekiyoRensoEntryKamoku.TabIndex = 2
        '
        'optTekiyoRensoKariKashiKbn1
        '
        Me.optTekiyoRensoKariKashiKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTekiyoRensoKariKashiKbn1.Location = New System.Drawing.Point(104, 0)
        Me.optTekiyoRensoKariKashiKbn1.Name = "optTekiyoRensoKariKashiKbn1"
        Me.optTekiyoRensoKariKashiKbn1.Size = New System.Drawing.Size(88, 20)
        Me.optTekiyoRensoKariKashiKbn1.TabIndex = 2
        Me.optTekiyoRensoKariKashiKbn1.Text = "貸方科目"
        '
        'optTekiyoRensoKariKashiKbn0
        '
        Me.optTekiyoRensoKariKashiKbn0.Checked = True
        Me.optTekiyoRensoKariKashiKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTekiyoRensoKariKashiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optTekiyoRensoKariKashiKbn0.Name = "optTekiyoRensoKariKashiKbn0"
        Me.optTekiyoRensoKariKashiKbn0.Size = New System.Drawing.Size(88, 20)
        Me.optTekiyoRensoKariKashiKbn0.TabIndex = 1
        Me.optTekiyoRensoKariKashiKbn0.TabStop = True
        Me.optTekiyoRensoKariKashiKbn0.Text = "借方科目"
        '
        'uclTekiyoRensoEntryKamoku
        '
        Me.uclTekiyoRensoEntryKamoku.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoRensoEntryKamoku.Location = New System.Drawing.Point(16, 24)
        Me.uclTekiyoRensoEntryKamoku.Name = "uclTekiyoRensoEntryKamoku"
        Me.uclTekiyoRensoEntryKamoku.Size = New System.Drawing.Size(88, 20)
        Me.uclTekiyoRensoEntryKamoku.TabIndex = 1
        Me.uclTekiyoRensoEntryKamoku.TabStop = False
        Me.uclTekiyoRensoEntryKamoku.Text = "登録科目"
        '
        'pnlTekiyoKey
        '
        Me.pnlTekiyoKey.Controls.Add(Me.gpbTekiyoKeyEntryContent)
        Me.pnlTekiyoKey.Location = New System.Drawing.Point(8, 56)
        Me.pnlTekiyoKey.Name = "pnlTekiyoKey"
        Me.pnlTekiyoKey.Size = New System.Drawing.Size(730, 222)
        Me.pnlTekiyoKey.TabIndex = 5
        Me.pnlTekiyoKey.Visible = False
        '
        'gpbTekiyoKeyEntryContent
        '
        Me.gpbTekiyoKeyEntryContent.Controls.Add(Me.uclTekiyoKey)
        Me.gpbTekiyoKeyEntryContent.Controls.Add(Me.txtTekiyoKey)
        Me.gpbTekiyoKeyEntryContent.Controls.Add(Me.gpbTekiyoKeyShohizeiKbn)
        Me.gpbTekiyoKeyEntryContent.Controls.Add(Me.txtTekiyoKeyFurigana)
        Me.gpbTekiyoKeyEntryContent.Controls.Add(Me.uclTekiyoKeyFurigana)
        Me.gpbTekiyoKeyEntryContent.Controls.Add(Me.txtTekiyoKeyTekiyo)
        Me.gpbTekiyoKeyEntryContent.Controls.Add(Me.uclTekiyoKeyTekiyo)
        Me.gpbTekiyoKeyEntryContent.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbTekiyoKeyEntryContent.HeaderAppearance = Appearance5
        Me.gpbTekiyoKeyEntryContent.Location = New System.Drawing.Point(0, 0)
        Me.gpbTekiyoKeyEntryContent.Name = "gpbTekiyoKeyEntryContent"
        Me.gpbTekiyoKeyEntryContent.Size = New System.Drawing.Size(726, 214)
        Me.gpbTekiyoKeyEntryContent.TabIndex = 1
        Me.gpbTekiyoKeyEntryContent.Text = "キー摘要登録内容"
        '
        'uclTekiyoKey
        '
        Me.uclTekiyoKey.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoKey.Location = New System.Drawing.Point(16, 24)
        Me.uclTekiyoKey.Name = "uclTekiyoKey"
        Me.uclTekiyoKey.Size = New System.Drawing.Size(88, 20)
        Me.uclTekiyoKey.TabIndex = 1
        Me.uclTekiyoKey.TabStop = False
        Me.uclTekiyoKey.Text = "摘要キー"
        '
        'txtTekiyoKey
        '
        Me.txtTekiyoKey.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTekiyoKey.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtTekiyoKey.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTekiyoKey.Location = New System.Drawing.Point(112, 24)
        Me.txtTekiyoKey.MaxLength = 10
        Me.txtTekiyoKey.Name = "txtTekiyoKey"
        Me.txtTekiyoKey.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrev})
        Me.txtTekiyoKey.Size = New System.Drawing.Size(88, 20)
        Me.txtTekiyoKey.TabIndex = 2
        '
        'gpbTekiyoKeyShohizeiKbn
        '
        Me.gpbTekiyoKeyShohizeiKbn.Controls.Add(Me.cmbKeyTokurei)
        Me.gpbTekiyoKeyShohizeiKbn.Controls.Add(Me.lblKeyTokurei)
        Me.gpbTekiyoKeyShohizeiKbn.Controls.Add(Me.uclTekiyoKeySeikyu)
        Me.gpbTekiyoKeyShohizeiKbn.Controls.Add(Me.uclTekiyoKeyZeiRitsu)
        Me.gpbTekiyoKeyShohizeiKbn.Controls.Add(Me.uclTekiyoKeyInput)
        Me.gpbTekiyoKeyShohizeiKbn.Controls.Add(Me.uclTekiyoKeyKazei)
        Me.gpbTekiyoKeyShohizeiKbn.Controls.Add(Me.pnlTekiyoKeyKariKashiSelect)
        Me.gpbTekiyoKeyShohizeiKbn.Controls.Add(Me.uclTekiyoKeyKariKashiSelect)
        Me.gpbTekiyoKeyShohizeiKbn.Controls.Add(Me.uclTekiyoKeyKazeiKbn)
        Me.gpbTekiyoKeyShohizeiKbn.Controls.Add(Me.uclTekiyoKeyZeiRitsuKbn)
        Me.gpbTekiyoKeyShohizeiKbn.Controls.Add(Me.uclTekiyoKeyInputKbn)
        Me.gpbTekiyoKeyShohizeiKbn.Controls.Add(Me.uclTekiyoKeySeikyuKbn)
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbTekiyoKeyShohizeiKbn.HeaderAppearance = Appearance4
        Me.gpbTekiyoKeyShohizeiKbn.Location = New System.Drawing.Point(16, 82)
        Me.gpbTekiyoKeyShohizeiKbn.Name = "gpbTekiyoKeyShohizeiKbn"
        Me.gpbTekiyoKeyShohizeiKbn.Size = New System.Drawing.Size(702, 116)
        Me.gpbTekiyoKeyShohizeiKbn.TabIndex = 7
        Me.gpbTekiyoKeyShohizeiKbn.Text = "消費税区分"
        '
        'cmbKeyTokurei
        '
        Me.cmbKeyTokurei.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cmbKeyTokurei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKeyTokurei.Enabled = False
        Me.cmbKeyTokurei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKeyTokurei.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKeyTokurei.Location = New System.Drawing.Point(500, 82)
        Me.cmbKeyTokurei.MaxDropDownItems = 16
        Me.cmbKeyTokurei.Name = "cmbKeyTokurei"
        Me.cmbKeyTokurei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrev})
        Me.cmbKeyTokurei.Size = New System.Drawing.Size(190, 20)
        Me.cmbKeyTokurei.TabIndex = 27
        Me.cmbKeyTokurei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.cmbKeyTokurei, GrapeCity.Win.Input.Combo).Value = ""
        '
        'lblKeyTokurei
        '
        Me.lblKeyTokurei.Enabled = False
        Me.lblKeyTokurei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeyTokurei.Location = New System.Drawing.Point(359, 82)
        Me.lblKeyTokurei.Name = "lblKeyTokurei"
        Me.lblKeyTokurei.Size = New System.Drawing.Size(134, 20)
        Me.lblKeyTokurei.TabIndex = 26
        Me.lblKeyTokurei.TabStop = False
        Me.lblKeyTokurei.Text = "帳簿のみ保存の特例"
        '
        'uclTekiyoKeySeikyu
        '
        Me.uclTekiyoKeySeikyu.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoKeySeikyu.Location = New System.Drawing.Point(515, 52)
        Me.uclTekiyoKeySeikyu.Name = "uclTekiyoKeySeikyu"
        Me.uclTekiyoKeySeikyu.Size = New System.Drawing.Size(84, 20)
        Me.uclTekiyoKeySeikyu.TabIndex = 9
        Me.uclTekiyoKeySeikyu.TabStop = False
        Me.uclTekiyoKeySeikyu.Text = "請求区分"
        '
        'uclTekiyoKeyZeiRitsu
        '
        Me.uclTekiyoKeyZeiRitsu.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoKeyZeiRitsu.Location = New System.Drawing.Point(310, 52)
        Me.uclTekiyoKeyZeiRitsu.Name = "uclTekiyoKeyZeiRitsu"
        Me.uclTekiyoKeyZeiRitsu.Size = New System.Drawing.Size(84, 20)
        Me.uclTekiyoKeyZeiRitsu.TabIndex = 7
        Me.uclTekiyoKeyZeiRitsu.TabStop = False
        Me.uclTekiyoKeyZeiRitsu.Text = "税率区分"
        '
        'uclTekiyoKeyInput
        '
        Me.uclTekiyoKeyInput.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoKeyInput.Location = New System.Drawing.Point(138, 52)
        Me.uclTekiyoKeyInput.Name = "uclTekiyoKeyInput"
        Me.uclTekiyoKeyInput.Size = New System.Drawing.Size(84, 20)
        Me.uclTekiyoKeyInput.TabIndex = 5
        Me.uclTekiyoKeyInput.TabStop = False
        Me.uclTekiyoKeyInput.Text = "入力区分"
        '
        'uclTekiyoKeyKazei
        '
        Me.uclTekiyoKeyKazei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoKeyKazei.Location = New System.Drawing.Point(16, 52)
        Me.uclTekiyoKeyKazei.Name = "uclTekiyoKeyKazei"
        Me.uclTekiyoKeyKazei.Size = New System.Drawing.Size(84, 20)
        Me.uclTekiyoKeyKazei.TabIndex = 3
        Me.uclTekiyoKeyKazei.TabStop = False
        Me.uclTekiyoKeyKazei.Text = "課税区分"
        '
        'pnlTekiyoKeyKariKashiSelect
        '
        Me.pnlTekiyoKeyKariKashiSelect.Controls.Add(Me.optTekiyoKeyKariKashiKbn1)
        Me.pnlTekiyoKeyKariKashiSelect.Controls.Add(Me.optTekiyoKeyKariKashiKbn0)
        Me.pnlTekiyoKeyKariKashiSelect.Location = New System.Drawing.Point(108, 24)
        Me.pnlTekiyoKeyKariKashiSelect.Name = "pnlTekiyoKeyKariKashiSelect"
        Me.pnlTekiyoKeyKariKashiSelect.Size = New System.Drawing.Size(144, 20)
        Me.pnlTekiyoKeyKariKashiSelect.TabIndex = 2
        '
        'optTekiyoKeyKariKashiKbn1
        '
        Me.optTekiyoKeyKariKashiKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTekiyoKeyKariKashiKbn1.Location = New System.Drawing.Point(62, 0)
        Me.optTekiyoKeyKariKashiKbn1.Name = "optTekiyoKeyKariKashiKbn1"
        Me.optTekiyoKeyKariKashiKbn1.Size = New System.Drawing.Size(88, 20)
        Me.optTekiyoKeyKariKashiKbn1.TabIndex = 2
        Me.optTekiyoKeyKariKashiKbn1.Text = "貸方"
        '
        'optTekiyoKeyKariKashiKbn0
        '
        Me.optTekiyoKeyKariKashiKbn0.Checked = True
        Me.optTekiyoKeyKariKashiKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTekiyoKeyKariKashiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optTekiyoKeyKariKashiKbn0.Name = "optTekiyoKeyKariKashiKbn0"
        Me.optTekiyoKeyKariKashiKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optTekiyoKeyKariKashiKbn0.TabIndex = 1
        Me.optTekiyoKeyKariKashiKbn0.TabStop = True
        Me.optTekiyoKeyKariKashiKbn0.Text = "借方"
        '
        'uclTekiyoKeyKariKashiSelect
        '
        Me.uclTekiyoKeyKariKashiSelect.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoKeyKariKashiSelect.Location = New System.Drawing.Point(16, 24)
        Me.uclTekiyoKeyKariKashiSelect.Name = "uclTekiyoKeyKariKashiSelect"
        Me.uclTekiyoKeyKariKashiSelect.Size = New System.Drawing.Size(84, 20)
        Me.uclTekiyoKeyKariKashiSelect.TabIndex = 1
        Me.uclTekiyoKeyKariKashiSelect.TabStop = False
        Me.uclTekiyoKeyKariKashiSelect.Text = "借貸選択"
        '
        'uclTekiyoKeyKazeiKbn
        '
        Me.uclTekiyoKeyKazeiKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uclTekiyoKeyKazeiKbn.GuideData = Nothing
        Me.uclTekiyoKeyKazeiKbn.GuideType = "0"
        Me.uclTekiyoKeyKazeiKbn.KazeiType = "0"
        Me.uclTekiyoKeyKazeiKbn.Location = New System.Drawing.Point(108, 52)
        Me.uclTekiyoKeyKazeiKbn.Modified = False
        Me.uclTekiyoKeyKazeiKbn.Name = "uclTekiyoKeyKazeiKbn"
        Me.uclTekiyoKeyKazeiKbn.Size = New System.Drawing.Size(22, 20)
        Me.uclTekiyoKeyKazeiKbn.TabIndex = 4
        Me.uclTekiyoKeyKazeiKbn.Value = Nothing
        '
        'uclTekiyoKeyZeiRitsuKbn
        '
        Me.uclTekiyoKeyZeiRitsuKbn.ForcedUseZeiritsuKbn = CType(resources.GetObject("uclTekiyoKeyZeiRitsuKbn.ForcedUseZeiritsuKbn"), System.Collections.Generic.List(Of String))
        Me.uclTekiyoKeyZeiRitsuKbn.IsUseBeforeTermNewTax = False
        Me.uclTekiyoKeyZeiRitsuKbn.IsUseShiwakeInput = True
        Me.uclTekiyoKeyZeiRitsuKbn.Location = New System.Drawing.Point(402, 52)
        Me.uclTekiyoKeyZeiRitsuKbn.Modified = False
        Me.uclTekiyoKeyZeiRitsuKbn.Name = "uclTekiyoKeyZeiRitsuKbn"
        Me.uclTekiyoKeyZeiRitsuKbn.SelectedItem = Nothing
        Me.uclTekiyoKeyZeiRitsuKbn.ShowTaxAutoSetteiItem = True
        Me.uclTekiyoKeyZeiRitsuKbn.ShowUnknownTax = False
        Me.uclTekiyoKeyZeiRitsuKbn.Size = New System.Drawing.Size(105, 20)
        Me.uclTekiyoKeyZeiRitsuKbn.TabIndex = 8
        Me.uclTekiyoKeyZeiRitsuKbn.ValidDate = New Date(CType(0, Long))
        '
        'uclTekiyoKeyInputKbn
        '
        Me.uclTekiyoKeyInputKbn.Location = New System.Drawing.Point(230, 52)
        Me.uclTekiyoKeyInputKbn.Modified = False
        Me.uclTekiyoKeyInputKbn.Name = "uclTekiyoKeyInputKbn"
        Me.uclTekiyoKeyInputKbn.SelectedItem = Nothing
        Me.uclTekiyoKeyInputKbn.SelectedText = Nothing
        Me.uclTekiyoKeyInputKbn.Size = New System.Drawing.Size(72, 20)
        Me.uclTekiyoKeyInputKbn.TabIndex = 6
        '
        'uclTekiyoKeySeikyuKbn
        '
        Me.uclTekiyoKeySeikyuKbn.IsMaster = True
        Me.uclTekiyoKeySeikyuKbn.Location = New System.Drawing.Point(607, 52)
        Me.uclTekiyoKeySeikyuKbn.Modified = False
        Me.uclTekiyoKeySeikyuKbn.Name = "uclTekiyoKeySeikyuKbn"
        Me.uclTekiyoKeySeikyuKbn.SelectedItem = Nothing
        Me.uclTekiyoKeySeikyuKbn.SelectedText = Nothing
        Me.uclTekiyoKeySeikyuKbn.Size = New System.Drawing.Size(83, 20)
        Me.uclTekiyoKeySeikyuKbn.TabIndex = 10
        Me.uclTekiyoKeySeikyuKbn.TargetDate = New Date(CType(0, Long))
        '
        'txtTekiyoKeyFurigana
        '
        Me.txtTekiyoKeyFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTekiyoKeyFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtTekiyoKeyFurigana.Format = "H"
        Me.txtTekiyoKeyFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtTekiyoKeyFurigana.Location = New System.Drawing.Point(512, 52)
        Me.txtTekiyoKeyFurigana.MaxLength = 10
        Me.txtTekiyoKeyFurigana.Name = "txtTekiyoKeyFurigana"
        Me.txtTekiyoKeyFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrev})
        Me.txtTekiyoKeyFurigana.Size = New System.Drawing.Size(88, 20)
        Me.txtTekiyoKeyFurigana.TabIndex = 6
        '
        'uclTekiyoKeyFurigana
        '
        Me.uclTekiyoKeyFurigana.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoKeyFurigana.Location = New System.Drawing.Point(424, 52)
        Me.uclTekiyoKeyFurigana.Name = "uclTekiyoKeyFurigana"
        Me.uclTekiyoKeyFurigana.Size = New System.Drawing.Size(80, 20)
        Me.uclTekiyoKeyFurigana.TabIndex = 5
        Me.uclTekiyoKeyFurigana.TabStop = False
        Me.uclTekiyoKeyFurigana.Text = "フリガナ"
        '
        'txtTekiyoKeyTekiyo
        '
        Me.txtTekiyoKeyTekiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTekiyoKeyTekiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtTekiyoKeyTekiyo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTekiyoKeyTekiyo.Location = New System.Drawing.Point(112, 52)
        Me.txtTekiyoKeyTekiyo.MaxLength = 36
        Me.txtTekiyoKeyTekiyo.Name = "txtTekiyoKeyTekiyo"
        Me.txtTekiyoKeyTekiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrev})
        Me.txtTekiyoKeyTekiyo.Size = New System.Drawing.Size(296, 20)
        Me.txtTekiyoKeyTekiyo.TabIndex = 4
        '
        'uclTekiyoKeyTekiyo
        '
        Me.uclTekiyoKeyTekiyo.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoKeyTekiyo.Location = New System.Drawing.Point(16, 52)
        Me.uclTekiyoKeyTekiyo.Name = "uclTekiyoKeyTekiyo"
        Me.uclTekiyoKeyTekiyo.Size = New System.Drawing.Size(88, 20)
        Me.uclTekiyoKeyTekiyo.TabIndex = 3
        Me.uclTekiyoKeyTekiyo.TabStop = False
        Me.uclTekiyoKeyTekiyo.Text = "摘要内容"
        '
        'pnlTekiyoCode
        '
        Me.pnlTekiyoCode.Controls.Add(Me.gpbTekiyoCodeEntryContent)
        Me.pnlTekiyoCode.Location = New System.Drawing.Point(8, 56)
        Me.pnlTekiyoCode.Name = "pnlTekiyoCode"
        Me.pnlTekiyoCode.Size = New System.Drawing.Size(730, 222)
        Me.pnlTekiyoCode.TabIndex = 6
        Me.pnlTekiyoCode.Visible = False
        '
        'gpbTekiyoCodeEntryContent
        '
        Me.gpbTekiyoCodeEntryContent.Controls.Add(Me.txtCodeTekiyoID)
        Me.gpbTekiyoCodeEntryContent.Controls.Add(Me.uclTekiyoCode)
        Me.gpbTekiyoCodeEntryContent.Controls.Add(Me.gpbTekiyoCodeShohizeiKbn)
        Me.gpbTekiyoCodeEntryContent.Controls.Add(Me.txtTekiyoCodeFurigana)
        Me.gpbTekiyoCodeEntryContent.Controls.Add(Me.uclTekiyoCodeFurigana)
        Me.gpbTekiyoCodeEntryContent.Controls.Add(Me.txtTekiyoCodeTekiyo)
        Me.gpbTekiyoCodeEntryContent.Controls.Add(Me.uclTekiyoCodeTekiyo)
        Me.gpbTekiyoCodeEntryContent.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbTekiyoCodeEntryContent.HeaderAppearance = Appearance3
        Me.gpbTekiyoCodeEntryContent.Location = New System.Drawing.Point(0, 0)
        Me.gpbTekiyoCodeEntryContent.Name = "gpbTekiyoCodeEntryContent"
        Me.gpbTekiyoCodeEntryContent.Size = New System.Drawing.Size(726, 214)
        Me.gpbTekiyoCodeEntryContent.TabIndex = 1
        Me.gpbTekiyoCodeEntryContent.Text = "コード摘要登録内容"
        '
        'txtCodeTekiyoID
        '
        Me.txtCodeTekiyoID.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCodeTekiyoID.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtCodeTekiyoID.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("000", "", "", "", "", "000", "")
        Me.txtCodeTekiyoID.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtCodeTekiyoID.Format = New GrapeCity.Win.Input.NumberFormat("000", "", "", "", "", "000", "")
        Me.txtCodeTekiyoID.Location = New System.Drawing.Point(112, 24)
        Me.txtCodeTekiyoID.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtCodeTekiyoID.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCodeTekiyoID.Name = "txtCodeTekiyoID"
        Me.txtCodeTekiyoID.NegativeColor = System.Drawing.SystemColors.WindowText
        Me.txtCodeTekiyoID.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UpdateValue, GrapeCity.Win.Input.KeyActions.UpdateValue, GrapeCity.Win.Input.KeyActions.UpdateValue, GrapeCity.Win.Input.KeyActions.UpdateValue, GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrev})
        Me.txtCodeTekiyoID.Size = New System.Drawing.Size(30, 20)
        Me.txtCodeTekiyoID.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtCodeTekiyoID.TabIndex = 3
        CType(Me.txtCodeTekiyoID, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'uclTekiyoCode
        '
        Me.uclTekiyoCode.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoCode.Location = New System.Drawing.Point(16, 24)
        Me.uclTekiyoCode.Name = "uclTekiyoCode"
        Me.uclTekiyoCode.Size = New System.Drawing.Size(88, 20)
        Me.uclTekiyoCode.TabIndex = 2
        Me.uclTekiyoCode.TabStop = False
        Me.uclTekiyoCode.Text = "　　　コード"
        '
        'gpbTekiyoCodeShohizeiKbn
        '
        Me.gpbTekiyoCodeShohizeiKbn.Controls.Add(Me.cmbCodeTokurei)
        Me.gpbTekiyoCodeShohizeiKbn.Controls.Add(Me.lblCodeTokurei)
        Me.gpbTekiyoCodeShohizeiKbn.Controls.Add(Me.uclTekiyoCodeSeikyu)
        Me.gpbTekiyoCodeShohizeiKbn.Controls.Add(Me.uclTekiyoCodeZeiRitsu)
        Me.gpbTekiyoCodeShohizeiKbn.Controls.Add(Me.uclTekiyoCodeInput)
        Me.gpbTekiyoCodeShohizeiKbn.Controls.Add(Me.uclTekiyoCodeKazei)
        Me.gpbTekiyoCodeShohizeiKbn.Controls.Add(Me.pnlTekiyoCodeKariKashiSelect)
        Me.gpbTekiyoCodeShohizeiKbn.Controls.Add(Me.uclTekiyoCodeKariKashiSelect)
        Me.gpbTekiyoCodeShohizeiKbn.Controls.Add(Me.uclTekiyoCodeKazeiKbn)
        Me.gpbTekiyoCodeShohizeiKbn.Controls.Add(Me.uclTekiyoCodeZeiRitsuKbn)
        Me.gpbTekiyoCodeShohizeiKbn.Controls.Add(Me.uclTekiyoCodeInputKbn)
        Me.gpbTekiyoCodeShohizeiKbn.Controls.Add(Me.uclTekiyoCodeSeikyuKbn)
        Appearance7.ForeColor = System.Drawing.Color.Blue
        Me.gpbTekiyoCodeShohizeiKbn.HeaderAppearance = Appearance7
        Me.gpbTekiyoCodeShohizeiKbn.Location = New System.Drawing.Point(16, 82)
        Me.gpbTekiyoCodeShohizeiKbn.Name = "gpbTekiyoCodeShohizeiKbn"
        Me.gpbTekiyoCodeShohizeiKbn.Size = New System.Drawing.Size(702, 116)
        Me.gpbTekiyoCodeShohizeiKbn.TabIndex = 8
        Me.gpbTekiyoCodeShohizeiKbn.Text = "消費税区分"
        '
        'cmbCodeTokurei
        '
        Me.cmbCodeTokurei.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cmbCodeTokurei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCodeTokurei.Enabled = False
        Me.cmbCodeTokurei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbCodeTokurei.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbCodeTokurei.Location = New System.Drawing.Point(500, 82)
        Me.cmbCodeTokurei.MaxDropDownItems = 16
        Me.cmbCodeTokurei.Name = "cmbCodeTokurei"
        Me.cmbCodeTokurei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrev})
        Me.cmbCodeTokurei.Size = New System.Drawing.Size(190, 20)
        Me.cmbCodeTokurei.TabIndex = 25
        Me.cmbCodeTokurei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.cmbCodeTokurei, GrapeCity.Win.Input.Combo).Value = ""
        '
        'lblCodeTokurei
        '
        Me.lblCodeTokurei.Enabled = False
        Me.lblCodeTokurei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCodeTokurei.Location = New System.Drawing.Point(359, 82)
        Me.lblCodeTokurei.Name = "lblCodeTokurei"
        Me.lblCodeTokurei.Size = New System.Drawing.Size(134, 20)
        Me.lblCodeTokurei.TabIndex = 11
        Me.lblCodeTokurei.TabStop = False
        Me.lblCodeTokurei.Text = "帳簿のみ保存の特例"
        '
        'uclTekiyoCodeSeikyu
        '
        Me.uclTekiyoCodeSeikyu.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoCodeSeikyu.Location = New System.Drawing.Point(515, 52)
        Me.uclTekiyoCodeSeikyu.Name = "uclTekiyoCodeSeikyu"
        Me.uclTekiyoCodeSeikyu.Size = New System.Drawing.Size(84, 20)
        Me.uclTekiyoCodeSeikyu.TabIndex = 9
        Me.uclTekiyoCodeSeikyu.TabStop = False
        Me.uclTekiyoCodeSeikyu.Text = "請求区分"
        '
        'uclTekiyoCodeZeiRitsu
        '
        Me.uclTekiyoCodeZeiRitsu.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoCodeZeiRitsu.Location = New System.Drawing.Point(310, 52)
        Me.uclTekiyoCodeZeiRitsu.Name = "uclTekiyoCodeZeiRitsu"
        Me.uclTekiyoCodeZeiRitsu.Size = New System.Drawing.Size(84, 20)
        Me.uclTekiyoCodeZeiRitsu.TabIndex = 7
        Me.uclTekiyoCodeZeiRitsu.TabStop = False
        Me.uclTekiyoCodeZeiRitsu.Text = "税率区分"
        '
        'uclTekiyoCodeInput
        '
        Me.uclTekiyoCodeInput.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoCodeInput.Location = New System.Drawing.Point(138, 52)
        Me.uclTekiyoCodeInput.Name = "uclTekiyoCodeInput"
        Me.uclTekiyoCodeInput.Size = New System.Drawing.Size(84, 20)
        Me.uclTekiyoCodeInput.TabIndex = 5
        Me.uclTekiyoCodeInput.TabStop = False
        Me.uclTekiyoCodeInput.Text = "入力区分"
        '
        'uclTekiyoCodeKazei
        '
        Me.uclTekiyoCodeKazei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoCodeKazei.Location = New System.Drawing.Point(16, 52)
        Me.uclTekiyoCodeKazei.Name = "uclTekiyoCodeKazei"
        Me.uclTekiyoCodeKazei.Size = New System.Drawing.Size(84, 20)
        Me.uclTekiyoCodeKazei.TabIndex = 3
        Me.uclTekiyoCodeKazei.TabStop = False
        Me.uclTekiyoCodeKazei.Text = "課税区分"
        '
        'pnlTekiyoCodeKariKashiSelect
        '
        Me.pnlTekiyoCodeKariKashiSelect.Controls.Add(Me.optTekiyoCodeKariKashiKbn1)
        Me.pnlTekiyoCodeKariKashiSelect.Controls.Add(Me.optTekiyoCodeKariKashiKbn0)
        Me.pnlTekiyoCodeKariKashiSelect.Location = New System.Drawing.Point(108, 24)
        Me.pnlTekiyoCodeKariKashiSelect.Name = "pnlTekiyoCodeKariKashiSelect"
        Me.pnlTekiyoCodeKariKashiSelect.Size = New System.Drawing.Size(144, 20)
        Me.pnlTekiyoCodeKariKashiSelect.TabIndex = 2
        '
        'optTekiyoCodeKariKashiKbn1
        '
        Me.optTekiyoCodeKariKashiKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTekiyoCodeKariKashiKbn1.Location = New System.Drawing.Point(62, 0)
        Me.optTekiyoCodeKariKashiKbn1.Name = "optTekiyoCodeKariKashiKbn1"
        Me.optTekiyoCodeKariKashiKbn1.Size = New System.Drawing.Size(88, 20)
        Me.optTekiyoCodeKariKashiKbn1.TabIndex = 2
        Me.optTekiyoCodeKariKashiKbn1.Text = "貸方"
        '
        'optTekiyoCodeKariKashiKbn0
        '
        Me.optTekiyoCodeKariKashiKbn0.Checked = True
        Me.optTekiyoCodeKariKashiKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTekiyoCodeKariKashiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optTekiyoCodeKariKashiKbn0.Name = "optTekiyoCodeKariKashiKbn0"
        Me.optTekiyoCodeKariKashiKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optTekiyoCodeKariKashiKbn0.TabIndex = 1
        Me.optTekiyoCodeKariKashiKbn0.TabStop = True
        Me.optTekiyoCodeKariKashiKbn0.Text = "借方"
        '
        'uclTekiyoCodeKariKashiSelect
        '
        Me.uclTekiyoCodeKariKashiSelect.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoCodeKariKashiSelect.Location = New System.Drawing.Point(16, 24)
        Me.uclTekiyoCodeKariKashiSelect.Name = "uclTekiyoCodeKariKashiSelect"
        Me.uclTekiyoCodeKariKashiSelect.Size = New System.Drawing.Size(84, 20)
        Me.uclTekiyoCodeKariKashiSelect.TabIndex = 1
        Me.uclTekiyoCodeKariKashiSelect.TabStop = False
        Me.uclTekiyoCodeKariKashiSelect.Text = "借貸選択"
        '
        'uclTekiyoCodeKazeiKbn
        '
        Me.uclTekiyoCodeKazeiKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uclTekiyoCodeKazeiKbn.GuideData = Nothing
        Me.uclTekiyoCodeKazeiKbn.GuideType = "0"
        Me.uclTekiyoCodeKazeiKbn.KazeiType = "0"
        Me.uclTekiyoCodeKazeiKbn.Location = New System.Drawing.Point(108, 52)
        Me.uclTekiyoCodeKazeiKbn.Modified = False
        Me.uclTekiyoCodeKazeiKbn.Name = "uclTekiyoCodeKazeiKbn"
        Me.uclTekiyoCodeKazeiKbn.Size = New System.Drawing.Size(22, 20)
        Me.uclTekiyoCodeKazeiKbn.TabIndex = 4
        Me.uclTekiyoCodeKazeiKbn.Value = Nothing
        '
        'uclTekiyoCodeZeiRitsuKbn
        '
        Me.uclTekiyoCodeZeiRitsuKbn.ForcedUseZeiritsuKbn = CType(resources.GetObject("uclTekiyoCodeZeiRitsuKbn.ForcedUseZeiritsuKbn"), System.Collections.Generic.List(Of String))
        Me.uclTekiyoCodeZeiRitsuKbn.IsUseBeforeTermNewTax = False
        Me.uclTekiyoCodeZeiRitsuKbn.IsUseShiwakeInput = True
        Me.uclTekiyoCodeZeiRitsuKbn.Location = New System.Drawing.Point(402, 52)
        Me.uclTekiyoCodeZeiRitsuKbn.Modified = False
        Me.uclTekiyoCodeZeiRitsuKbn.Name = "uclTekiyoCodeZeiRitsuKbn"
        Me.uclTekiyoCodeZeiRitsuKbn.SelectedItem = Nothing
        Me.uclTekiyoCodeZeiRitsuKbn.ShowTaxAutoSetteiItem = True
        Me.uclTekiyoCodeZeiRitsuKbn.ShowUnknownTax = False
        Me.uclTekiyoCodeZeiRitsuKbn.Size = New System.Drawing.Size(105, 20)
        Me.uclTekiyoCodeZeiRitsuKbn.TabIndex = 8
        Me.uclTekiyoCodeZeiRitsuKbn.ValidDate = New Date(CType(0, Long))
        '
        'uclTekiyoCodeInputKbn
        '
        Me.uclTekiyoCodeInputKbn.Location = New System.Drawing.Point(230, 52)
        Me.uclTekiyoCodeInputKbn.Modified = False
        Me.uclTekiyoCodeInputKbn.Name = "uclTekiyoCodeInputKbn"
        Me.uclTekiyoCodeInputKbn.SelectedItem = Nothing
        Me.uclTekiyoCodeInputKbn.SelectedText = Nothing
        Me.uclTekiyoCodeInputKbn.Size = New System.Drawing.Size(72, 20)
        Me.uclTekiyoCodeInputKbn.TabIndex = 6
        '
        'uclTekiyoCodeSeikyuKbn
        '
        Me.uclTekiyoCodeSeikyuKbn.IsMaster = True
        Me.uclTekiyoCodeSeikyuKbn.Location = New System.Drawing.Point(607, 52)
        Me.uclTekiyoCodeSeikyuKbn.Modified = False
        Me.uclTekiyoCodeSeikyuKbn.Name = "uclTekiyoCodeSeikyuKbn"
        Me.uclTekiyoCodeSeikyuKbn.SelectedItem = Nothing
        Me.uclTekiyoCodeSeikyuKbn.SelectedText = Nothing
        Me.uclTekiyoCodeSeikyuKbn.Size = New System.Drawing.Size(83, 20)
        Me.uclTekiyoCodeSeikyuKbn.TabIndex = 10
        Me.uclTekiyoCodeSeikyuKbn.TargetDate = New Date(CType(0, Long))
        '
        'txtTekiyoCodeFurigana
        '
        Me.txtTekiyoCodeFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTekiyoCodeFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtTekiyoCodeFurigana.Format = "H"
        Me.txtTekiyoCodeFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtTekiyoCodeFurigana.Location = New System.Drawing.Point(512, 52)
        Me.txtTekiyoCodeFurigana.MaxLength = 10
        Me.txtTekiyoCodeFurigana.Name = "txtTekiyoCodeFurigana"
        Me.txtTekiyoCodeFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrev})
        Me.txtTekiyoCodeFurigana.Size = New System.Drawing.Size(88, 20)
        Me.txtTekiyoCodeFurigana.TabIndex = 7
        '
        'uclTekiyoCodeFurigana
        '
        Me.uclTekiyoCodeFurigana.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoCodeFurigana.Location = New System.Drawing.Point(424, 52)
        Me.uclTekiyoCodeFurigana.Name = "uclTekiyoCodeFurigana"
        Me.uclTekiyoCodeFurigana.Size = New System.Drawing.Size(80, 20)
        Me.uclTekiyoCodeFurigana.TabIndex = 6
        Me.uclTekiyoCodeFurigana.TabStop = False
        Me.uclTekiyoCodeFurigana.Text = "フリガナ"
        '
        'txtTekiyoCodeTekiyo
        '
        Me.txtTekiyoCodeTekiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtTekiyoCodeTekiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtTekiyoCodeTekiyo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTekiyoCodeTekiyo.Location = New System.Drawing.Point(112, 52)
        Me.txtTekiyoCodeTekiyo.MaxLength = 36
        Me.txtTekiyoCodeTekiyo.Name = "txtTekiyoCodeTekiyo"
        Me.txtTekiyoCodeTekiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrev})
        Me.txtTekiyoCodeTekiyo.Size = New System.Drawing.Size(296, 20)
        Me.txtTekiyoCodeTekiyo.TabIndex = 5
        '
        'uclTekiyoCodeTekiyo
        '
        Me.uclTekiyoCodeTekiyo.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoCodeTekiyo.Location = New System.Drawing.Point(16, 52)
        Me.uclTekiyoCodeTekiyo.Name = "uclTekiyoCodeTekiyo"
        Me.uclTekiyoCodeTekiyo.Size = New System.Drawing.Size(88, 20)
        Me.uclTekiyoCodeTekiyo.TabIndex = 4
        Me.uclTekiyoCodeTekiyo.TabStop = False
        Me.uclTekiyoCodeTekiyo.Text = "摘要内容"
        '
        'pnlTekiyoEntrySaki
        '
        Me.pnlTekiyoEntrySaki.Controls.Add(Me.uclTekiyoEntrySaki)
        Me.pnlTekiyoEntrySaki.Controls.Add(Me.optTekiyoEntrySaki2)
        Me.pnlTekiyoEntrySaki.Controls.Add(Me.optTekiyoEntrySaki0)
        Me.pnlTekiyoEntrySaki.Controls.Add(Me.optTekiyoEntrySaki1)
        Me.pnlTekiyoEntrySaki.Location = New System.Drawing.Point(16, 16)
        Me.pnlTekiyoEntrySaki.Name = "pnlTekiyoEntrySaki"
        Me.pnlTekiyoEntrySaki.Size = New System.Drawing.Size(402, 27)
        Me.pnlTekiyoEntrySaki.TabIndex = 0
        '
        'uclTekiyoEntrySaki
        '
        Me.uclTekiyoEntrySaki.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoEntrySaki.Location = New System.Drawing.Point(0, 0)
        Me.uclTekiyoEntrySaki.Name = "uclTekiyoEntrySaki"
        Me.uclTekiyoEntrySaki.Size = New System.Drawing.Size(104, 20)
        Me.uclTekiyoEntrySaki.TabIndex = 5
        Me.uclTekiyoEntrySaki.TabStop = False
        Me.uclTekiyoEntrySaki.Text = "摘要登録先"
        '
        'guiTekiyoCode
        '
        Me.guiTekiyoCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiTekiyoCode.GuideFormType = Nothing
        Me.guiTekiyoCode.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.Auto
        Me.guiTekiyoCode.GuidePositionID = Nothing
        Me.guiTekiyoCode.GuideSize = New System.Drawing.Size(317, 400)
        Me.guiTekiyoCode.ParentForm = Me
        Me.guiTekiyoCode.TargetControl = Me.txtCodeTekiyoID
        Me.guiTekiyoCode.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiTekiyoCode.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiTekiyoCode.UserContext = Nothing
        '
        'JalnorexFixGuide1
        '
        Me.JalnorexFixGuide1.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.JalnorexFixGuide1.ContentBorderColor = System.Drawing.Color.Empty
        Me.JalnorexFixGuide1.Dock = System.Windows.Forms.DockStyle.None
        Me.JalnorexFixGuide1.FixGuideExclusionControlNames = CType(resources.GetObject("JalnorexFixGuide1.FixGuideExclusionControlNames"), System.Collections.Generic.List(Of String))
        Me.JalnorexFixGuide1.FixGuideFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexFixGuide1.FixGuideString = ""
        Me.JalnorexFixGuide1.Location = New System.Drawing.Point(1, 281)
        Me.JalnorexFixGuide1.Name = "JalnorexFixGuide1"
        Me.JalnorexFixGuide1.Padding = New System.Windows.Forms.Padding(1)
        Me.JalnorexFixGuide1.Size = New System.Drawing.Size(667, 58)
        Me.JalnorexFixGuide1.TabIndex = 9
        Me.JalnorexFixGuide1.TabStop = False
        '
        'frmZaiSwTekiyoInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(739, 346)
        Me.Controls.Add(Me.pnlTekiyoRenso)
        Me.Controls.Add(Me.pnlTekiyoKey)
        Me.Controls.Add(Me.pnlTekiyoCode)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.JalnorexFixGuide1)
        Me.Controls.Add(Me.pnlTekiyoEntrySaki)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiSwTekiyoInput"
        Me.Text = "仕訳入力時摘要登録"
        Me.pnlTekiyoRenso.ResumeLayout(False)
        CType(Me.gpbTekiyoRensoEntryContent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTekiyoRensoEntryContent.ResumeLayout(False)
        CType(Me.gpbTekiyoRensoShohizeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTekiyoRensoShohizeiKbn.ResumeLayout(False)
        CType(Me.cmbRensoTokurei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyoRensoFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyoRensoTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTekiyoRensoEntryKamoku.ResumeLayout(False)
        Me.pnlTekiyoKey.ResumeLayout(False)
        CType(Me.gpbTekiyoKeyEntryContent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTekiyoKeyEntryContent.ResumeLayout(False)
        CType(Me.txtTekiyoKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbTekiyoKeyShohizeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTekiyoKeyShohizeiKbn.ResumeLayout(False)
        CType(Me.cmbKeyTokurei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTekiyoKeyKariKashiSelect.ResumeLayout(False)
        CType(Me.txtTekiyoKeyFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyoKeyTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTekiyoCode.ResumeLayout(False)
        CType(Me.gpbTekiyoCodeEntryContent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTekiyoCodeEntryContent.ResumeLayout(False)
        CType(Me.txtCodeTekiyoID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbTekiyoCodeShohizeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTekiyoCodeShohizeiKbn.ResumeLayout(False)
        CType(Me.cmbCodeTokurei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTekiyoCodeKariKashiSelect.ResumeLayout(False)
        CType(Me.txtTekiyoCodeFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyoCodeTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTekiyoEntrySaki.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
