Partial Class frmZaiMsFintechSetting
    Inherits Zai.Fw.UI.frmZaiFwFormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiMsFintechSetting))
        Me.gpbKikanDefault = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlKikanToDefault = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblKikanToDefault = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optKikanToDefaultKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKikanToDefaultKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlKikanFromDefault = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblKikanFromDefault = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optKikanFromDefaultKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKikanFromDefaultKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbInputAreaSetting = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlTekiyoSetItem = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblTekiyoSetItem = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTekiyoSetItem0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTekiyoSetItem1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlShohizeiFocus = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblShohizeiFocus = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optShohizeiFocus0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optShohizeiFocus1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlGuideDisplay = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblGuideDisplay = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optGuideDisplayKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optGuideDisplayKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbCreditDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlCreditDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblCreditDate = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optCreditDateKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optCreditDateKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbKomonsakiLocalFolder = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlImageLock = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblImageLockComment = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblImageLock = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optImageLock0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optImageLock1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlKomonsakiLocalFolder = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblKomonsakiLocalFolder = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optKomonsakiLocalFolder0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKomonsakiLocalFolder1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbSuitocho = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlUseNameMatch = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.chkUseNameMatchTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.btnDetail = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.pnlNameMatchThresholds = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.chkUnKamokuSelectJiMapDivert = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.lblNameMatchThreshold1Per = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNameMatchThreshold1 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtNameMatchThreshold1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.chkNameMatchForUnUsedSummary = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.lblNameMatchThresholds = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.crlNameMatchThreshold4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.crlNameMatchThreshold3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.crlNameMatchThreshold2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblNameMatchThreshold4Per = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNameMatchThreshold3Per = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlNameMatchTekiyoThreshold = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblNameMatchTekiyoThresholdPer = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNameMatchTekiyoThreshold = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtNameMatchTekiyoThreshold = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblNameMatchTekiyo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlBorder = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblNameMatchThreshold2Per = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtNameMatchThreshold4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtNameMatchThreshold3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.crlNameMatchThreshold1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblNameMatchThreshold4 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblNameMatchThreshold3 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtNameMatchThreshold2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblNameMatchThreshold2 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblNameMatchThreshold4Circle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNameMatchThreshold3Circle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNameMatchThreshold2Circle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNameMatchThreshold1Circle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.chkUnIdentifiedNotNameMatch = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.pnlNameMatchKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblNameMatchKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optNameMatchKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNameMatchKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlSuitochoDenpyoNumbering = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblSuitochoDenpyoNumbering = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optSuitochoDenpyoNumbering0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSuitochoDenpyoNumbering1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.chkUseNameMatch = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.grpSetting = New Jalnorex.Ixvorio.Framework.UI.JalnorexFlowLayoutPanel()
        Me.gpbSmartStrage = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlStrageOrder = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblStrageOrder = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optStrageOrder0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optStrageOrder1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbShogakuTokurei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlShogakuTokurei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblShogakuTokurei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optShogakuTokurei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optShogakuTokurei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.mtsNameMatchThresholds = New Jalnorex.Ixvorio.Zai.Ms.UI.ZaiMsMultiThresholdSliderEditor()
        CType(Me.gpbKikanDefault, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKikanDefault.SuspendLayout()
        Me.pnlKikanToDefault.SuspendLayout()
        Me.pnlKikanFromDefault.SuspendLayout()
        CType(Me.gpbInputAreaSetting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInputAreaSetting.SuspendLayout()
        Me.pnlTekiyoSetItem.SuspendLayout()
        Me.pnlShohizeiFocus.SuspendLayout()
        Me.pnlGuideDisplay.SuspendLayout()
        CType(Me.gpbCreditDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbCreditDate.SuspendLayout()
        Me.pnlCreditDate.SuspendLayout()
        CType(Me.gpbKomonsakiLocalFolder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKomonsakiLocalFolder.SuspendLayout()
        Me.pnlImageLock.SuspendLayout()
        Me.pnlKomonsakiLocalFolder.SuspendLayout()
        CType(Me.gpbSuitocho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSuitocho.SuspendLayout()
        Me.pnlUseNameMatch.SuspendLayout()
        CType(Me.chkUseNameMatchTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNameMatchThresholds.SuspendLayout()
        CType(Me.chkUnKamokuSelectJiMapDivert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNameMatchThreshold1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNameMatchForUnUsedSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNameMatchTekiyoThreshold.SuspendLayout()
        CType(Me.txtNameMatchTekiyoThreshold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNameMatchThreshold4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNameMatchThreshold3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNameMatchThreshold2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUnIdentifiedNotNameMatch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNameMatchKbn.SuspendLayout()
        Me.pnlSuitochoDenpyoNumbering.SuspendLayout()
        CType(Me.chkUseNameMatch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSetting.SuspendLayout()
        CType(Me.gpbSmartStrage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSmartStrage.SuspendLayout()
        Me.pnlStrageOrder.SuspendLayout()
        CType(Me.gpbShogakuTokurei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShogakuTokurei.SuspendLayout()
        Me.pnlShogakuTokurei.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBaseHeader.IsDisplayBtnTodokede = true
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Location = New System.Drawing.Point(906, 586)
        Me.btnBaseAffirmation.TabIndex = 1
        '
        'gpbKikanDefault
        '
        Me.gpbKikanDefault.Controls.Add(Me.pnlKikanToDefault)
        Me.gpbKikanDefault.Controls.Add(Me.pnlKikanFromDefault)
        Me.gpbKikanDefault.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance24.ForeColor = System.Drawing.Color.Blue
        Me.gpbKikanDefault.HeaderAppearance = Appearance24
        Me.gpbKikanDefault.Location = New System.Drawing.Point(3, 360)
        Me.gpbKikanDefault.Name = "gpbKikanDefault"
        Me.gpbKikanDefault.Size = New System.Drawing.Size(493, 79)
        Me.gpbKikanDefault.TabIndex = 5
        Me.gpbKikanDefault.Text = "期間指定"
        Me.gpbKikanDefault.Visible = False
        '
        'pnlKikanToDefault
        '
        Me.pnlKikanToDefault.Controls.Add(Me.lblKikanToDefault)
        Me.pnlKikanToDefault.Controls.Add(Me.optKikanToDefaultKbn0)
        Me.pnlKikanToDefault.Controls.Add(Me.optKikanToDefaultKbn1)
        Me.pnlKikanToDefault.Location = New System.Drawing.Point(14, 48)
        Me.pnlKikanToDefault.Name = "pnlKikanToDefault"
        Me.pnlKikanToDefault.Size = New System.Drawing.Size(472, 22)
        Me.pnlKikanToDefault.TabIndex = 1
        '
        'lblKikanToDefault
        '
        Me.lblKikanToDefault.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKikanToDefault.Location = New System.Drawing.Point(0, 0)
        Me.lblKikanToDefault.Name = "lblKikanToDefault"
        Me.lblKikanToDefault.Size = New System.Drawing.Size(125, 24)
        Me.lblKikanToDefault.TabIndex = 1
        Me.lblKikanToDefault.TabStop = false
        Me.lblKikanToDefault.Text = "期間終了日"
        '
        'optKikanToDefaultKbn0
        '
        Me.optKikanToDefaultKbn0.Checked = true
        Me.optKikanToDefaultKbn0.Location = New System.Drawing.Point(131, 0)
        Me.optKikanToDefaultKbn0.Name = "optKikanToDefaultKbn0"
        Me.optKikanToDefaultKbn0.Size = New System.Drawing.Size(168, 20)
        Me.optKikanToDefaultKbn0.TabIndex = 0
        Me.optKikanToDefaultKbn0.TabStop = true
        Me.optKikanToDefaultKbn0.Text = "現在日付の前日"
        '
        'optKikanToDefaultKbn1
        '
        Me.optKikanToDefaultKbn1.Location = New System.Drawing.Point(305, 0)
        Me.optKikanToDefaultKbn1.Name = "optKikanToDefaultKbn1"
        Me.optKikanToDefaultKbn1.Size = New System.Drawing.Size(158, 20)
        Me.optKikanToDefaultKbn1.TabIndex = 1
        Me.optKikanToDefaultKbn1.Text = "現在日付"
        '
        'pnlKikanFromDefault
        '
        Me.pnlKikanFromDefault.Controls.Add(Me.lblKikanFromDefault)
        Me.pnlKikanFromDefault.Controls.Add(Me.optKikanFromDefaultKbn0)
        Me.pnlKikanFromDefault.Controls.Add(Me.optKikanFromDefaultKbn1)
        Me.pnlKikanFromDefault.Location = New System.Drawing.Point(14, 22)
        Me.pnlKikanFromDefault.Name = "pnlKikanFromDefault"
        Me.pnlKikanFromDefault.Size = New System.Drawing.Size(472, 22)
        Me.pnlKikanFromDefault.TabIndex = 0
        '
        'lblKikanFromDefault
        '
        Me.lblKikanFromDefault.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKikanFromDefault.Location = New System.Drawing.Point(0, 0)
        Me.lblKikanFromDefault.Name = "lblKikanFromDefault"
        Me.lblKikanFromDefault.Size = New System.Drawing.Size(125, 24)
        Me.lblKikanFromDefault.TabIndex = 0
        Me.lblKikanFromDefault.TabStop = false
        Me.lblKikanFromDefault.Text = "期間開始日"
        '
        'optKikanFromDefaultKbn0
        '
        Me.optKikanFromDefaultKbn0.Checked = true
        Me.optKikanFromDefaultKbn0.Location = New System.Drawing.Point(131, 0)
        Me.optKikanFromDefaultKbn0.Name = "optKikanFromDefaultKbn0"
        Me.optKikanFromDefaultKbn0.Size = New System.Drawing.Size(168, 20)
        Me.optKikanFromDefaultKbn0.TabIndex = 0
        Me.optKikanFromDefaultKbn0.TabStop = true
        Me.optKikanFromDefaultKbn0.Text = "前回取込データに従う"
        '
        'optKikanFromDefaultKbn1
        '
        Me.optKikanFromDefaultKbn1.Location = New System.Drawing.Point(305, 0)
        Me.optKikanFromDefaultKbn1.Name = "optKikanFromDefaultKbn1"
        Me.optKikanFromDefaultKbn1.Size = New System.Drawing.Size(164, 20)
        Me.optKikanFromDefaultKbn1.TabIndex = 1
        Me.optKikanFromDefaultKbn1.Text = "仕訳入力開始月固定"
        '
        'gpbInputAreaSetting
        '
        Me.gpbInputAreaSetting.Controls.Add(Me.pnlTekiyoSetItem)
        Me.gpbInputAreaSetting.Controls.Add(Me.pnlShohizeiFocus)
        Me.gpbInputAreaSetting.Controls.Add(Me.pnlGuideDisplay)
        Me.gpbInputAreaSetting.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance34.ForeColor = System.Drawing.Color.Blue
        Me.gpbInputAreaSetting.HeaderAppearance = Appearance34
        Me.gpbInputAreaSetting.Location = New System.Drawing.Point(3, 3)
        Me.gpbInputAreaSetting.Name = "gpbInputAreaSetting"
        Me.gpbInputAreaSetting.Size = New System.Drawing.Size(493, 54)
        Me.gpbInputAreaSetting.TabIndex = 0
        Me.gpbInputAreaSetting.Text = "取込・読取処理の仕訳明細欄"
        '
        'pnlTekiyoSetItem
        '
        Me.pnlTekiyoSetItem.Controls.Add(Me.lblTekiyoSetItem)
        Me.pnlTekiyoSetItem.Controls.Add(Me.optTekiyoSetItem0)
        Me.pnlTekiyoSetItem.Controls.Add(Me.optTekiyoSetItem1)
        Me.pnlTekiyoSetItem.Location = New System.Drawing.Point(14, 22)
        Me.pnlTekiyoSetItem.Name = "pnlTekiyoSetItem"
        Me.pnlTekiyoSetItem.Size = New System.Drawing.Size(472, 22)
        Me.pnlTekiyoSetItem.TabIndex = 2
        '
        'lblTekiyoSetItem
        '
        Me.lblTekiyoSetItem.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyoSetItem.Location = New System.Drawing.Point(0, 0)
        Me.lblTekiyoSetItem.Name = "lblTekiyoSetItem"
        Me.lblTekiyoSetItem.Size = New System.Drawing.Size(125, 24)
        Me.lblTekiyoSetItem.TabIndex = 4
        Me.lblTekiyoSetItem.TabStop = false
        Me.lblTekiyoSetItem.Text = "摘要設定項目"
        '
        'optTekiyoSetItem0
        '
        Me.optTekiyoSetItem0.Checked = true
        Me.optTekiyoSetItem0.Location = New System.Drawing.Point(131, 0)
        Me.optTekiyoSetItem0.Name = "optTekiyoSetItem0"
        Me.optTekiyoSetItem0.Size = New System.Drawing.Size(168, 20)
        Me.optTekiyoSetItem0.TabIndex = 0
        Me.optTekiyoSetItem0.TabStop = true
        Me.optTekiyoSetItem0.Text = "取引先名のみ"
        '
        'optTekiyoSetItem1
        '
        Me.optTekiyoSetItem1.Location = New System.Drawing.Point(305, 0)
        Me.optTekiyoSetItem1.Name = "optTekiyoSetItem1"
        Me.optTekiyoSetItem1.Size = New System.Drawing.Size(164, 20)
        Me.optTekiyoSetItem1.TabIndex = 1
        Me.optTekiyoSetItem1.Text = "取引先名＋取引内容"
        '
        'pnlShohizeiFocus
        '
        Me.pnlShohizeiFocus.Controls.Add(Me.lblShohizeiFocus)
        Me.pnlShohizeiFocus.Controls.Add(Me.optShohizeiFocus0)
        Me.pnlShohizeiFocus.Controls.Add(Me.optShohizeiFocus1)
        Me.pnlShohizeiFocus.Location = New System.Drawing.Point(14, 129)
        Me.pnlShohizeiFocus.Name = "pnlShohizeiFocus"
        Me.pnlShohizeiFocus.Size = New System.Drawing.Size(472, 22)
        Me.pnlShohizeiFocus.TabIndex = 1
        Me.pnlShohizeiFocus.Visible = false
        '
        'lblShohizeiFocus
        '
        Me.lblShohizeiFocus.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizeiFocus.Location = New System.Drawing.Point(0, 0)
        Me.lblShohizeiFocus.Name = "lblShohizeiFocus"
        Me.lblShohizeiFocus.Size = New System.Drawing.Size(125, 24)
        Me.lblShohizeiFocus.TabIndex = 4
        Me.lblShohizeiFocus.TabStop = false
        Me.lblShohizeiFocus.Text = "消費税区分項目"
        '
        'optShohizeiFocus0
        '
        Me.optShohizeiFocus0.Checked = true
        Me.optShohizeiFocus0.Location = New System.Drawing.Point(131, 0)
        Me.optShohizeiFocus0.Name = "optShohizeiFocus0"
        Me.optShohizeiFocus0.Size = New System.Drawing.Size(168, 20)
        Me.optShohizeiFocus0.TabIndex = 0
        Me.optShohizeiFocus0.TabStop = true
        Me.optShohizeiFocus0.Text = "常に遷移"
        '
        'optShohizeiFocus1
        '
        Me.optShohizeiFocus1.Location = New System.Drawing.Point(305, 0)
        Me.optShohizeiFocus1.Name = "optShohizeiFocus1"
        Me.optShohizeiFocus1.Size = New System.Drawing.Size(158, 20)
        Me.optShohizeiFocus1.TabIndex = 1
        Me.optShohizeiFocus1.Text = "入力時は遷移しない"
        '
        'pnlGuideDisplay
        '
        Me.pnlGuideDisplay.Controls.Add(Me.lblGuideDisplay)
        Me.pnlGuideDisplay.Controls.Add(Me.optGuideDisplayKbn0)
        Me.pnlGuideDisplay.Controls.Add(Me.optGuideDisplayKbn1)
        Me.pnlGuideDisplay.Location = New System.Drawing.Point(14, 103)
        Me.pnlGuideDisplay.Name = "pnlGuideDisplay"
        Me.pnlGuideDisplay.Size = New System.Drawing.Size(472, 22)
        Me.pnlGuideDisplay.TabIndex = 0
        Me.pnlGuideDisplay.Visible = false
        '
        'lblGuideDisplay
        '
        Me.lblGuideDisplay.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGuideDisplay.Location = New System.Drawing.Point(0, 0)
        Me.lblGuideDisplay.Name = "lblGuideDisplay"
        Me.lblGuideDisplay.Size = New System.Drawing.Size(125, 24)
        Me.lblGuideDisplay.TabIndex = 4
        Me.lblGuideDisplay.TabStop = false
        Me.lblGuideDisplay.Text = "ガイド表示"
        '
        'optGuideDisplayKbn0
        '
        Me.optGuideDisplayKbn0.Checked = true
        Me.optGuideDisplayKbn0.Location = New System.Drawing.Point(128, 0)
        Me.optGuideDisplayKbn0.Name = "optGuideDisplayKbn0"
        Me.optGuideDisplayKbn0.Size = New System.Drawing.Size(177, 20)
        Me.optGuideDisplayKbn0.TabIndex = 0
        Me.optGuideDisplayKbn0.TabStop = true
        Me.optGuideDisplayKbn0.Text = "入力済項目では非表示"
        '
        'optGuideDisplayKbn1
        '
        Me.optGuideDisplayKbn1.Location = New System.Drawing.Point(305, 0)
        Me.optGuideDisplayKbn1.Name = "optGuideDisplayKbn1"
        Me.optGuideDisplayKbn1.Size = New System.Drawing.Size(164, 20)
        Me.optGuideDisplayKbn1.TabIndex = 1
        Me.optGuideDisplayKbn1.Text = "常に表示"
        '
        'gpbCreditDate
        '
        Me.gpbCreditDate.Controls.Add(Me.pnlCreditDate)
        Me.gpbCreditDate.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance31.ForeColor = System.Drawing.Color.Blue
        Me.gpbCreditDate.HeaderAppearance = Appearance31
        Me.gpbCreditDate.Location = New System.Drawing.Point(3, 63)
        Me.gpbCreditDate.Name = "gpbCreditDate"
        Me.gpbCreditDate.Size = New System.Drawing.Size(493, 54)
        Me.gpbCreditDate.TabIndex = 1
        Me.gpbCreditDate.Text = "クレジットカード明細"
        '
        'pnlCreditDate
        '
        Me.pnlCreditDate.Controls.Add(Me.lblCreditDate)
        Me.pnlCreditDate.Controls.Add(Me.optCreditDateKbn0)
        Me.pnlCreditDate.Controls.Add(Me.optCreditDateKbn1)
        Me.pnlCreditDate.Location = New System.Drawing.Point(14, 22)
        Me.pnlCreditDate.Name = "pnlCreditDate"
        Me.pnlCreditDate.Size = New System.Drawing.Size(472, 22)
        Me.pnlCreditDate.TabIndex = 0
        '
        'lblCreditDate
        '
        Me.lblCreditDate.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCreditDate.Location = New System.Drawing.Point(0, 0)
        Me.lblCreditDate.Name = "lblCreditDate"
        Me.lblCreditDate.Size = New System.Drawing.Size(125, 24)
        Me.lblCreditDate.TabIndex = 4
        Me.lblCreditDate.TabStop = false
        Me.lblCreditDate.Text = "伝票日付"
        '
        'optCreditDateKbn0
        '
        Me.optCreditDateKbn0.Checked = true
        Me.optCreditDateKbn0.Location = New System.Drawing.Point(128, 0)
        Me.optCreditDateKbn0.Name = "optCreditDateKbn0"
        Me.optCreditDateKbn0.Size = New System.Drawing.Size(177, 20)
        Me.optCreditDateKbn0.TabIndex = 0
        Me.optCreditDateKbn0.TabStop = true
        Me.optCreditDateKbn0.Text = "取引日を設定"
        '
        'optCreditDateKbn1
        '
        Me.optCreditDateKbn1.Location = New System.Drawing.Point(305, 0)
        Me.optCreditDateKbn1.Name = "optCreditDateKbn1"
        Me.optCreditDateKbn1.Size = New System.Drawing.Size(164, 20)
        Me.optCreditDateKbn1.TabIndex = 1
        Me.optCreditDateKbn1.Text = "請求日を設定"
        '
        'gpbKomonsakiLocalFolder
        '
        Me.gpbKomonsakiLocalFolder.Controls.Add(Me.pnlImageLock)
        Me.gpbKomonsakiLocalFolder.Controls.Add(Me.pnlKomonsakiLocalFolder)
        Me.gpbKomonsakiLocalFolder.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance36.ForeColor = System.Drawing.Color.Blue
        Me.gpbKomonsakiLocalFolder.HeaderAppearance = Appearance36
        Me.gpbKomonsakiLocalFolder.Location = New System.Drawing.Point(3, 123)
        Me.gpbKomonsakiLocalFolder.Name = "gpbKomonsakiLocalFolder"
        Me.gpbKomonsakiLocalFolder.Size = New System.Drawing.Size(493, 107)
        Me.gpbKomonsakiLocalFolder.TabIndex = 2
        Me.gpbKomonsakiLocalFolder.Text = "通帳・レシート読取"
        '
        'pnlImageLock
        '
        Me.pnlImageLock.Controls.Add(Me.lblImageLockComment)
        Me.pnlImageLock.Controls.Add(Me.lblImageLock)
        Me.pnlImageLock.Controls.Add(Me.optImageLock0)
        Me.pnlImageLock.Controls.Add(Me.optImageLock1)
        Me.pnlImageLock.Location = New System.Drawing.Point(14, 46)
        Me.pnlImageLock.Name = "pnlImageLock"
        Me.pnlImageLock.Size = New System.Drawing.Size(472, 56)
        Me.pnlImageLock.TabIndex = 1
        '
        'lblImageLockComment
        '
        Me.lblImageLockComment.Location = New System.Drawing.Point(119, 21)
        Me.lblImageLockComment.Name = "lblImageLockComment"
        Me.lblImageLockComment.Size = New System.Drawing.Size(350, 33)
        Me.lblImageLockComment.TabIndex = 6
        Me.lblImageLockComment.Text = "※「占有する」にすると、同じ証憑イメージを複数ユーザー" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　で解析することを防げます。"
        '
        'lblImageLock
        '
        Me.lblImageLock.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblImageLock.Location = New System.Drawing.Point(0, 0)
        Me.lblImageLock.Name = "lblImageLock"
        Me.lblImageLock.Size = New System.Drawing.Size(125, 24)
        Me.lblImageLock.TabIndex = 4
        Me.lblImageLock.TabStop = false
        Me.lblImageLock.Text = "解析時証憑占有"
        '
        'optImageLock0
        '
        Me.optImageLock0.Checked = true
        Me.optImageLock0.Location = New System.Drawing.Point(128, 0)
        Me.optImageLock0.Name = "optImageLock0"
        Me.optImageLock0.Size = New System.Drawing.Size(177, 20)
        Me.optImageLock0.TabIndex = 0
        Me.optImageLock0.TabStop = true
        Me.optImageLock0.Text = "占有しない"
        '
        'optImageLock1
        '
        Me.optImageLock1.Location = New System.Drawing.Point(305, 0)
        Me.optImageLock1.Name = "optImageLock1"
        Me.optImageLock1.Size = New System.Drawing.Size(164, 20)
        Me.optImageLock1.TabIndex = 1
        Me.optImageLock1.Text = "占有する"
        '
        'pnlKomonsakiLocalFolder
        '
        Me.pnlKomonsakiLocalFolder.Controls.Add(Me.lblKomonsakiLocalFolder)
        Me.pnlKomonsakiLocalFolder.Controls.Add(Me.optKomonsakiLocalFolder0)
        Me.pnlKomonsakiLocalFolder.Controls.Add(Me.optKomonsakiLocalFolder1)
        Me.pnlKomonsakiLocalFolder.Location = New System.Drawing.Point(14, 22)
        Me.pnlKomonsakiLocalFolder.Name = "pnlKomonsakiLocalFolder"
        Me.pnlKomonsakiLocalFolder.Size = New System.Drawing.Size(472, 22)
        Me.pnlKomonsakiLocalFolder.TabIndex = 0
        '
        'lblKomonsakiLocalFolder
        '
        Me.lblKomonsakiLocalFolder.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomonsakiLocalFolder.Location = New System.Drawing.Point(0, 0)
        Me.lblKomonsakiLocalFolder.Name = "lblKomonsakiLocalFolder"
        Me.lblKomonsakiLocalFolder.Size = New System.Drawing.Size(125, 24)
        Me.lblKomonsakiLocalFolder.TabIndex = 4
        Me.lblKomonsakiLocalFolder.TabStop = false
        Me.lblKomonsakiLocalFolder.Text = "証憑フォルダ管理"
        '
        'optKomonsakiLocalFolder0
        '
        Me.optKomonsakiLocalFolder0.Checked = true
        Me.optKomonsakiLocalFolder0.Location = New System.Drawing.Point(128, 0)
        Me.optKomonsakiLocalFolder0.Name = "optKomonsakiLocalFolder0"
        Me.optKomonsakiLocalFolder0.Size = New System.Drawing.Size(177, 20)
        Me.optKomonsakiLocalFolder0.TabIndex = 0
        Me.optKomonsakiLocalFolder0.TabStop = true
        Me.optKomonsakiLocalFolder0.Text = "全顧問先共通"
        '
        'optKomonsakiLocalFolder1
        '
        Me.optKomonsakiLocalFolder1.Location = New System.Drawing.Point(305, 0)
        Me.optKomonsakiLocalFolder1.Name = "optKomonsakiLocalFolder1"
        Me.optKomonsakiLocalFolder1.Size = New System.Drawing.Size(164, 20)
        Me.optKomonsakiLocalFolder1.TabIndex = 1
        Me.optKomonsakiLocalFolder1.Text = "顧問先ごとに管理"
        '
        'gpbSuitocho
        '
        Me.gpbSuitocho.Controls.Add(Me.pnlUseNameMatch)
        Me.gpbSuitocho.Controls.Add(Me.pnlSuitochoDenpyoNumbering)
        Me.gpbSuitocho.Controls.Add(Me.chkUseNameMatch)
        Me.gpbSuitocho.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance28.ForeColor = System.Drawing.Color.Blue
        Me.gpbSuitocho.HeaderAppearance = Appearance28
        Me.gpbSuitocho.Location = New System.Drawing.Point(502, 3)
        Me.gpbSuitocho.Name = "gpbSuitocho"
        Me.gpbSuitocho.Size = New System.Drawing.Size(491, 341)
        Me.gpbSuitocho.TabIndex = 6
        Me.gpbSuitocho.Text = "出納帳の設定"
        '
        'pnlUseNameMatch
        '
        Me.pnlUseNameMatch.Controls.Add(Me.chkUseNameMatchTekiyo)
        Me.pnlUseNameMatch.Controls.Add(Me.btnDetail)
        Me.pnlUseNameMatch.Controls.Add(Me.pnlNameMatchThresholds)
        Me.pnlUseNameMatch.Controls.Add(Me.pnlNameMatchKbn)
        Me.pnlUseNameMatch.Location = New System.Drawing.Point(14, 60)
        Me.pnlUseNameMatch.Name = "pnlUseNameMatch"
        Me.pnlUseNameMatch.Size = New System.Drawing.Size(463, 279)
        Me.pnlUseNameMatch.TabIndex = 2
        '
        'chkUseNameMatchTekiyo
        '
        Me.chkUseNameMatchTekiyo.Checked = true
        Me.chkUseNameMatchTekiyo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUseNameMatchTekiyo.Location = New System.Drawing.Point(10, 22)
        Me.chkUseNameMatchTekiyo.Name = "chkUseNameMatchTekiyo"
        Me.chkUseNameMatchTekiyo.Size = New System.Drawing.Size(449, 20)
        Me.chkUseNameMatchTekiyo.TabIndex = 1
        Me.chkUseNameMatchTekiyo.Text = "既存仕訳を元に摘要の照合機能を使用(PCのメモリを多く必要)"
        '
        'btnDetail
        '
        Appearance29.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance29.TextHAlignAsString = "Left"
        Appearance29.TextVAlignAsString = "Middle"
        Me.btnDetail.Appearance = Appearance29
        Me.btnDetail.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnDetail.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDetail.Location = New System.Drawing.Point(10, 42)
        Me.btnDetail.Margin = New System.Windows.Forms.Padding(15, 3, 3, 3)
        Me.btnDetail.Name = "btnDetail"
        Me.btnDetail.Size = New System.Drawing.Size(89, 24)
        Me.btnDetail.TabIndex = 2
        Me.btnDetail.Text = "▽詳細設定"
        Me.btnDetail.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'pnlNameMatchThresholds
        '
        Me.pnlNameMatchThresholds.Controls.Add(Me.chkUnKamokuSelectJiMapDivert)
        Me.pnlNameMatchThresholds.Controls.Add(Me.lblNameMatchThreshold1Per)
        Me.pnlNameMatchThresholds.Controls.Add(Me.lblNameMatchThreshold1)
        Me.pnlNameMatchThresholds.Controls.Add(Me.txtNameMatchThreshold1)
        Me.pnlNameMatchThresholds.Controls.Add(Me.chkNameMatchForUnUsedSummary)
        Me.pnlNameMatchThresholds.Controls.Add(Me.lblNameMatchThresholds)
        Me.pnlNameMatchThresholds.Controls.Add(Me.mtsNameMatchThresholds)
        Me.pnlNameMatchThresholds.Controls.Add(Me.crlNameMatchThreshold4)
        Me.pnlNameMatchThresholds.Controls.Add(Me.crlNameMatchThreshold3)
        Me.pnlNameMatchThresholds.Controls.Add(Me.crlNameMatchThreshold2)
        Me.pnlNameMatchThresholds.Controls.Add(Me.lblNameMatchThreshold4Per)
        Me.pnlNameMatchThresholds.Controls.Add(Me.lblNameMatchThreshold3Per)
        Me.pnlNameMatchThresholds.Controls.Add(Me.pnlNameMatchTekiyoThreshold)
        Me.pnlNameMatchThresholds.Controls.Add(Me.pnlBorder)
        Me.pnlNameMatchThresholds.Controls.Add(Me.lblNameMatchThreshold2Per)
        Me.pnlNameMatchThresholds.Controls.Add(Me.txtNameMatchThreshold4)
        Me.pnlNameMatchThresholds.Controls.Add(Me.txtNameMatchThreshold3)
        Me.pnlNameMatchThresholds.Controls.Add(Me.crlNameMatchThreshold1)
        Me.pnlNameMatchThresholds.Controls.Add(Me.lblNameMatchThreshold4)
        Me.pnlNameMatchThresholds.Controls.Add(Me.lblNameMatchThreshold3)
        Me.pnlNameMatchThresholds.Controls.Add(Me.txtNameMatchThreshold2)
        Me.pnlNameMatchThresholds.Controls.Add(Me.lblNameMatchThreshold2)
        Me.pnlNameMatchThresholds.Controls.Add(Me.lblNameMatchThreshold4Circle)
        Me.pnlNameMatchThresholds.Controls.Add(Me.lblNameMatchThreshold3Circle)
        Me.pnlNameMatchThresholds.Controls.Add(Me.lblNameMatchThreshold2Circle)
        Me.pnlNameMatchThresholds.Controls.Add(Me.lblNameMatchThreshold1Circle)
        Me.pnlNameMatchThresholds.Controls.Add(Me.chkUnIdentifiedNotNameMatch)
        Me.pnlNameMatchThresholds.Location = New System.Drawing.Point(1, 62)
        Me.pnlNameMatchThresholds.Name = "pnlNameMatchThresholds"
        Me.pnlNameMatchThresholds.Size = New System.Drawing.Size(462, 215)
        Me.pnlNameMatchThresholds.TabIndex = 3
        Me.pnlNameMatchThresholds.Visible = false
        '
        'chkUnKamokuSelectJiMapDivert
        '
        Me.chkUnKamokuSelectJiMapDivert.Location = New System.Drawing.Point(9, 46)
        Me.chkUnKamokuSelectJiMapDivert.Name = "chkUnKamokuSelectJiMapDivert"
        Me.chkUnKamokuSelectJiMapDivert.Size = New System.Drawing.Size(449, 20)
        Me.chkUnKamokuSelectJiMapDivert.TabIndex = 2
        Me.chkUnKamokuSelectJiMapDivert.Text = "帳簿科目選択時に選択科目と一致するマッピングを使用しない"
        '
        'lblNameMatchThreshold1Per
        '
        Me.lblNameMatchThreshold1Per.Location = New System.Drawing.Point(433, 107)
        Me.lblNameMatchThreshold1Per.Name = "lblNameMatchThreshold1Per"
        Me.lblNameMatchThreshold1Per.Size = New System.Drawing.Size(26, 16)
        Me.lblNameMatchThreshold1Per.TabIndex = 23
        Me.lblNameMatchThreshold1Per.Text = "％"
        '
        'lblNameMatchThreshold1
        '
        Me.lblNameMatchThreshold1.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNameMatchThreshold1.Location = New System.Drawing.Point(42, 107)
        Me.lblNameMatchThreshold1.Name = "lblNameMatchThreshold1"
        Me.lblNameMatchThreshold1.Size = New System.Drawing.Size(354, 19)
        Me.lblNameMatchThreshold1.TabIndex = 16
        Me.lblNameMatchThreshold1.TabStop = false
        Me.lblNameMatchThreshold1.Text = "閾値以上は最も類似率の高い名称を優先使用"
        '
        'txtNameMatchThreshold1
        '
        Me.txtNameMatchThreshold1.BackColor = System.Drawing.Color.White
        Me.txtNameMatchThreshold1.CalculateValue = New Decimal(New Integer() {90, 0, 0, 0})
        Me.txtNameMatchThreshold1.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtNameMatchThreshold1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "0")
        Me.txtNameMatchThreshold1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtNameMatchThreshold1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNameMatchThreshold1.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "0")
        Me.txtNameMatchThreshold1.Location = New System.Drawing.Point(402, 108)
        Me.txtNameMatchThreshold1.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtNameMatchThreshold1.MinValue = New Decimal(New Integer() {30, 0, 0, 0})
        Me.txtNameMatchThreshold1.Name = "txtNameMatchThreshold1"
        Me.txtNameMatchThreshold1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
        Me.txtNameMatchThreshold1.Size = New System.Drawing.Size(30, 20)
        Me.txtNameMatchThreshold1.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtNameMatchThreshold1.TabIndex = 4
        Me.txtNameMatchThreshold1.Tag = "1"
        Me.txtNameMatchThreshold1.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'chkNameMatchForUnUsedSummary
        '
        Me.chkNameMatchForUnUsedSummary.Location = New System.Drawing.Point(9, 6)
        Me.chkNameMatchForUnUsedSummary.Name = "chkNameMatchForUnUsedSummary"
        Me.chkNameMatchForUnUsedSummary.Size = New System.Drawing.Size(449, 20)
        Me.chkNameMatchForUnUsedSummary.TabIndex = 0
        Me.chkNameMatchForUnUsedSummary.Text = "名称照合は摘要の内容を考慮せず相手科目名称のみで判断する"
        '
        'lblNameMatchThresholds
        '
        Me.lblNameMatchThresholds.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNameMatchThresholds.Location = New System.Drawing.Point(8, 82)
        Me.lblNameMatchThresholds.Name = "lblNameMatchThresholds"
        Me.lblNameMatchThresholds.Size = New System.Drawing.Size(110, 24)
        Me.lblNameMatchThresholds.TabIndex = 4
        Me.lblNameMatchThresholds.TabStop = false
        Me.lblNameMatchThresholds.Text = "名称照合閾値"
        '
        'crlNameMatchThreshold4
        '
        Me.crlNameMatchThreshold4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.crlNameMatchThreshold4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.crlNameMatchThreshold4.IsEllipse = true
        Me.crlNameMatchThreshold4.Location = New System.Drawing.Point(21, 167)
        Me.crlNameMatchThreshold4.Name = "crlNameMatchThreshold4"
        Me.crlNameMatchThreshold4.Size = New System.Drawing.Size(15, 15)
        Me.crlNameMatchThreshold4.TabIndex = 857
        Me.crlNameMatchThreshold4.TabStop = false
        Me.crlNameMatchThreshold4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'crlNameMatchThreshold3
        '
        Me.crlNameMatchThreshold3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.crlNameMatchThreshold3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.crlNameMatchThreshold3.IsEllipse = true
        Me.crlNameMatchThreshold3.Location = New System.Drawing.Point(21, 147)
        Me.crlNameMatchThreshold3.Name = "crlNameMatchThreshold3"
        Me.crlNameMatchThreshold3.Size = New System.Drawing.Size(15, 15)
        Me.crlNameMatchThreshold3.TabIndex = 856
        Me.crlNameMatchThreshold3.TabStop = false
        Me.crlNameMatchThreshold3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'crlNameMatchThreshold2
        '
        Me.crlNameMatchThreshold2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.crlNameMatchThreshold2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.crlNameMatchThreshold2.IsEllipse = true
        Me.crlNameMatchThreshold2.Location = New System.Drawing.Point(21, 127)
        Me.crlNameMatchThreshold2.Name = "crlNameMatchThreshold2"
        Me.crlNameMatchThreshold2.Size = New System.Drawing.Size(15, 15)
        Me.crlNameMatchThreshold2.TabIndex = 855
        Me.crlNameMatchThreshold2.TabStop = false
        Me.crlNameMatchThreshold2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblNameMatchThreshold4Per
        '
        Me.lblNameMatchThreshold4Per.Location = New System.Drawing.Point(433, 165)
        Me.lblNameMatchThreshold4Per.Name = "lblNameMatchThreshold4Per"
        Me.lblNameMatchThreshold4Per.Size = New System.Drawing.Size(26, 16)
        Me.lblNameMatchThreshold4Per.TabIndex = 26
        Me.lblNameMatchThreshold4Per.Text = "％"
        '
        'lblNameMatchThreshold3Per
        '
        Me.lblNameMatchThreshold3Per.Location = New System.Drawing.Point(433, 146)
        Me.lblNameMatchThreshold3Per.Name = "lblNameMatchThreshold3Per"
        Me.lblNameMatchThreshold3Per.Size = New System.Drawing.Size(26, 16)
        Me.lblNameMatchThreshold3Per.TabIndex = 25
        Me.lblNameMatchThreshold3Per.Text = "％"
        '
        'pnlNameMatchTekiyoThreshold
        '
        Me.pnlNameMatchTekiyoThreshold.Controls.Add(Me.lblNameMatchTekiyoThresholdPer)
        Me.pnlNameMatchTekiyoThreshold.Controls.Add(Me.lblNameMatchTekiyoThreshold)
        Me.pnlNameMatchTekiyoThreshold.Controls.Add(Me.txtNameMatchTekiyoThreshold)
        Me.pnlNameMatchTekiyoThreshold.Controls.Add(Me.lblNameMatchTekiyo)
        Me.pnlNameMatchTekiyoThreshold.Location = New System.Drawing.Point(1, 190)
        Me.pnlNameMatchTekiyoThreshold.Name = "pnlNameMatchTekiyoThreshold"
        Me.pnlNameMatchTekiyoThreshold.Size = New System.Drawing.Size(460, 22)
        Me.pnlNameMatchTekiyoThreshold.TabIndex = 8
        '
        'lblNameMatchTekiyoThresholdPer
        '
        Me.lblNameMatchTekiyoThresholdPer.Location = New System.Drawing.Point(432, 3)
        Me.lblNameMatchTekiyoThresholdPer.Name = "lblNameMatchTekiyoThresholdPer"
        Me.lblNameMatchTekiyoThresholdPer.Size = New System.Drawing.Size(22, 16)
        Me.lblNameMatchTekiyoThresholdPer.TabIndex = 26
        Me.lblNameMatchTekiyoThresholdPer.Text = "％"
        '
        'lblNameMatchTekiyoThreshold
        '
        Me.lblNameMatchTekiyoThreshold.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNameMatchTekiyoThreshold.Location = New System.Drawing.Point(194, 2)
        Me.lblNameMatchTekiyoThreshold.Name = "lblNameMatchTekiyoThreshold"
        Me.lblNameMatchTekiyoThreshold.Size = New System.Drawing.Size(201, 19)
        Me.lblNameMatchTekiyoThreshold.TabIndex = 25
        Me.lblNameMatchTekiyoThreshold.TabStop = false
        Me.lblNameMatchTekiyoThreshold.Text = "閾値未満では使用しない"
        '
        'txtNameMatchTekiyoThreshold
        '
        Me.txtNameMatchTekiyoThreshold.BackColor = System.Drawing.Color.White
        Me.txtNameMatchTekiyoThreshold.CalculateValue = New Decimal(New Integer() {60, 0, 0, 0})
        Me.txtNameMatchTekiyoThreshold.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtNameMatchTekiyoThreshold.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "0")
        Me.txtNameMatchTekiyoThreshold.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtNameMatchTekiyoThreshold.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNameMatchTekiyoThreshold.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "0")
        Me.txtNameMatchTekiyoThreshold.Location = New System.Drawing.Point(401, 1)
        Me.txtNameMatchTekiyoThreshold.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtNameMatchTekiyoThreshold.MinValue = New Decimal(New Integer() {30, 0, 0, 0})
        Me.txtNameMatchTekiyoThreshold.Name = "txtNameMatchTekiyoThreshold"
        Me.txtNameMatchTekiyoThreshold.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
        Me.txtNameMatchTekiyoThreshold.Size = New System.Drawing.Size(30, 20)
        Me.txtNameMatchTekiyoThreshold.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtNameMatchTekiyoThreshold.TabIndex = 0
        Me.txtNameMatchTekiyoThreshold.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'lblNameMatchTekiyo
        '
        Me.lblNameMatchTekiyo.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNameMatchTekiyo.Location = New System.Drawing.Point(12, 2)
        Me.lblNameMatchTekiyo.Name = "lblNameMatchTekiyo"
        Me.lblNameMatchTekiyo.Size = New System.Drawing.Size(182, 19)
        Me.lblNameMatchTekiyo.TabIndex = 26
        Me.lblNameMatchTekiyo.TabStop = false
        Me.lblNameMatchTekiyo.Text = "既存仕訳の摘要照合閾値"
        '
        'pnlBorder
        '
        Me.pnlBorder.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBorder.Location = New System.Drawing.Point(13, 186)
        Me.pnlBorder.Name = "pnlBorder"
        Me.pnlBorder.Size = New System.Drawing.Size(445, 4)
        Me.pnlBorder.TabIndex = 6
        '
        'lblNameMatchThreshold2Per
        '
        Me.lblNameMatchThreshold2Per.Location = New System.Drawing.Point(433, 126)
        Me.lblNameMatchThreshold2Per.Name = "lblNameMatchThreshold2Per"
        Me.lblNameMatchThreshold2Per.Size = New System.Drawing.Size(26, 16)
        Me.lblNameMatchThreshold2Per.TabIndex = 24
        Me.lblNameMatchThreshold2Per.Text = "％"
        '
        'txtNameMatchThreshold4
        '
        Me.txtNameMatchThreshold4.BackColor = System.Drawing.Color.White
        Me.txtNameMatchThreshold4.CalculateValue = New Decimal(New Integer() {60, 0, 0, 0})
        Me.txtNameMatchThreshold4.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtNameMatchThreshold4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "0")
        Me.txtNameMatchThreshold4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtNameMatchThreshold4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNameMatchThreshold4.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "0")
        Me.txtNameMatchThreshold4.Location = New System.Drawing.Point(402, 164)
        Me.txtNameMatchThreshold4.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtNameMatchThreshold4.MinValue = New Decimal(New Integer() {30, 0, 0, 0})
        Me.txtNameMatchThreshold4.Name = "txtNameMatchThreshold4"
        Me.txtNameMatchThreshold4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
        Me.txtNameMatchThreshold4.Size = New System.Drawing.Size(30, 20)
        Me.txtNameMatchThreshold4.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtNameMatchThreshold4.TabIndex = 7
        Me.txtNameMatchThreshold4.Tag = "4"
        Me.txtNameMatchThreshold4.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'txtNameMatchThreshold3
        '
        Me.txtNameMatchThreshold3.BackColor = System.Drawing.Color.White
        Me.txtNameMatchThreshold3.CalculateValue = New Decimal(New Integer() {80, 0, 0, 0})
        Me.txtNameMatchThreshold3.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtNameMatchThreshold3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "0")
        Me.txtNameMatchThreshold3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtNameMatchThreshold3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNameMatchThreshold3.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "0")
        Me.txtNameMatchThreshold3.Location = New System.Drawing.Point(402, 145)
        Me.txtNameMatchThreshold3.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtNameMatchThreshold3.MinValue = New Decimal(New Integer() {30, 0, 0, 0})
        Me.txtNameMatchThreshold3.Name = "txtNameMatchThreshold3"
        Me.txtNameMatchThreshold3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
        Me.txtNameMatchThreshold3.Size = New System.Drawing.Size(30, 20)
        Me.txtNameMatchThreshold3.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtNameMatchThreshold3.TabIndex = 6
        Me.txtNameMatchThreshold3.Tag = "3"
        Me.txtNameMatchThreshold3.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'crlNameMatchThreshold1
        '
        Me.crlNameMatchThreshold1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.crlNameMatchThreshold1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.crlNameMatchThreshold1.IsEllipse = true
        Me.crlNameMatchThreshold1.Location = New System.Drawing.Point(21, 108)
        Me.crlNameMatchThreshold1.Name = "crlNameMatchThreshold1"
        Me.crlNameMatchThreshold1.Size = New System.Drawing.Size(15, 15)
        Me.crlNameMatchThreshold1.TabIndex = 854
        Me.crlNameMatchThreshold1.TabStop = false
        Me.crlNameMatchThreshold1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblNameMatchThreshold4
        '
        Me.lblNameMatchThreshold4.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNameMatchThreshold4.Location = New System.Drawing.Point(42, 165)
        Me.lblNameMatchThreshold4.Name = "lblNameMatchThreshold4"
        Me.lblNameMatchThreshold4.Size = New System.Drawing.Size(354, 19)
        Me.lblNameMatchThreshold4.TabIndex = 20
        Me.lblNameMatchThreshold4.TabStop = false
        Me.lblNameMatchThreshold4.Text = "閾値未満の名称は使用しない"
        '
        'lblNameMatchThreshold3
        '
        Me.lblNameMatchThreshold3.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNameMatchThreshold3.Location = New System.Drawing.Point(42, 146)
        Me.lblNameMatchThreshold3.Name = "lblNameMatchThreshold3"
        Me.lblNameMatchThreshold3.Size = New System.Drawing.Size(354, 19)
        Me.lblNameMatchThreshold3.TabIndex = 19
        Me.lblNameMatchThreshold3.TabStop = false
        Me.lblNameMatchThreshold3.Text = "閾値以上で次点との差異が5.0%以上の名称を優先使用"
        '
        'txtNameMatchThreshold2
        '
        Me.txtNameMatchThreshold2.BackColor = System.Drawing.Color.White
        Me.txtNameMatchThreshold2.CalculateValue = New Decimal(New Integer() {85, 0, 0, 0})
        Me.txtNameMatchThreshold2.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtNameMatchThreshold2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "0")
        Me.txtNameMatchThreshold2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtNameMatchThreshold2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNameMatchThreshold2.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "0")
        Me.txtNameMatchThreshold2.Location = New System.Drawing.Point(402, 127)
        Me.txtNameMatchThreshold2.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtNameMatchThreshold2.MinValue = New Decimal(New Integer() {30, 0, 0, 0})
        Me.txtNameMatchThreshold2.Name = "txtNameMatchThreshold2"
        Me.txtNameMatchThreshold2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
        Me.txtNameMatchThreshold2.Size = New System.Drawing.Size(30, 20)
        Me.txtNameMatchThreshold2.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtNameMatchThreshold2.TabIndex = 5
        Me.txtNameMatchThreshold2.Tag = "2"
        Me.txtNameMatchThreshold2.Value = New Decimal(New Integer() {85, 0, 0, 0})
        '
        'lblNameMatchThreshold2
        '
        Me.lblNameMatchThreshold2.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNameMatchThreshold2.Location = New System.Drawing.Point(42, 126)
        Me.lblNameMatchThreshold2.Name = "lblNameMatchThreshold2"
        Me.lblNameMatchThreshold2.Size = New System.Drawing.Size(354, 19)
        Me.lblNameMatchThreshold2.TabIndex = 17
        Me.lblNameMatchThreshold2.TabStop = false
        Me.lblNameMatchThreshold2.Text = "閾値以上で次点との差異が2.0%以上の名称を優先使用"
        '
        'lblNameMatchThreshold4Circle
        '
        Appearance30.ForeColor = System.Drawing.Color.LightGray
        Me.lblNameMatchThreshold4Circle.Appearance = Appearance30
        Me.lblNameMatchThreshold4Circle.Location = New System.Drawing.Point(19, 167)
        Me.lblNameMatchThreshold4Circle.Name = "lblNameMatchThreshold4Circle"
        Me.lblNameMatchThreshold4Circle.Size = New System.Drawing.Size(25, 18)
        Me.lblNameMatchThreshold4Circle.TabIndex = 13
        Me.lblNameMatchThreshold4Circle.Text = "●"
        '
        'lblNameMatchThreshold3Circle
        '
        Appearance44.ForeColor = System.Drawing.Color.Yellow
        Me.lblNameMatchThreshold3Circle.Appearance = Appearance44
        Me.lblNameMatchThreshold3Circle.Location = New System.Drawing.Point(19, 147)
        Me.lblNameMatchThreshold3Circle.Name = "lblNameMatchThreshold3Circle"
        Me.lblNameMatchThreshold3Circle.Size = New System.Drawing.Size(25, 18)
        Me.lblNameMatchThreshold3Circle.TabIndex = 11
        Me.lblNameMatchThreshold3Circle.Text = "●"
        '
        'lblNameMatchThreshold2Circle
        '
        Appearance45.ForeColor = System.Drawing.Color.Orange
        Me.lblNameMatchThreshold2Circle.Appearance = Appearance45
        Me.lblNameMatchThreshold2Circle.Location = New System.Drawing.Point(19, 127)
        Me.lblNameMatchThreshold2Circle.Name = "lblNameMatchThreshold2Circle"
        Me.lblNameMatchThreshold2Circle.Size = New System.Drawing.Size(25, 18)
        Me.lblNameMatchThreshold2Circle.TabIndex = 9
        Me.lblNameMatchThreshold2Circle.Text = "●"
        '
        'lblNameMatchThreshold1Circle
        '
        Appearance40.ForeColor = System.Drawing.Color.LightGreen
        Me.lblNameMatchThreshold1Circle.Appearance = Appearance40
        Me.lblNameMatchThreshold1Circle.Location = New System.Drawing.Point(19, 108)
        Me.lblNameMatchThreshold1Circle.Name = "lblNameMatchThreshold1Circle"
        Me.lblNameMatchThreshold1Circle.Size = New System.Drawing.Size(25, 18)
        Me.lblNameMatchThreshold1Circle.TabIndex = 7
        Me.lblNameMatchThreshold1Circle.Text = "●"
        '
        'chkUnIdentifiedNotNameMatch
        '
        Me.chkUnIdentifiedNotNameMatch.Location = New System.Drawing.Point(9, 26)
        Me.chkUnIdentifiedNotNameMatch.Name = "chkUnIdentifiedNotNameMatch"
        Me.chkUnIdentifiedNotNameMatch.Size = New System.Drawing.Size(449, 20)
        Me.chkUnIdentifiedNotNameMatch.TabIndex = 1
        Me.chkUnIdentifiedNotNameMatch.Text = "相手科目名称と摘要の識別ができない場合、科目照合を行わない"
        '
        'pnlNameMatchKbn
        '
        Me.pnlNameMatchKbn.Controls.Add(Me.lblNameMatchKbn)
        Me.pnlNameMatchKbn.Controls.Add(Me.optNameMatchKbn1)
        Me.pnlNameMatchKbn.Controls.Add(Me.optNameMatchKbn0)
        Me.pnlNameMatchKbn.Location = New System.Drawing.Point(5, 0)
        Me.pnlNameMatchKbn.Name = "pnlNameMatchKbn"
        Me.pnlNameMatchKbn.Size = New System.Drawing.Size(454, 22)
        Me.pnlNameMatchKbn.TabIndex = 0
        '
        'lblNameMatchKbn
        '
        Me.lblNameMatchKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNameMatchKbn.Location = New System.Drawing.Point(5, 0)
        Me.lblNameMatchKbn.Name = "lblNameMatchKbn"
        Me.lblNameMatchKbn.Size = New System.Drawing.Size(106, 24)
        Me.lblNameMatchKbn.TabIndex = 4
        Me.lblNameMatchKbn.TabStop = false
        Me.lblNameMatchKbn.Text = "相手科目設定"
        '
        'optNameMatchKbn1
        '
        Me.optNameMatchKbn1.Location = New System.Drawing.Point(291, 0)
        Me.optNameMatchKbn1.Name = "optNameMatchKbn1"
        Me.optNameMatchKbn1.Size = New System.Drawing.Size(120, 20)
        Me.optNameMatchKbn1.TabIndex = 1
        Me.optNameMatchKbn1.Text = "マッピング優先"
        '
        'optNameMatchKbn0
        '
        Me.optNameMatchKbn0.Checked = true
        Me.optNameMatchKbn0.Location = New System.Drawing.Point(114, 0)
        Me.optNameMatchKbn0.Name = "optNameMatchKbn0"
        Me.optNameMatchKbn0.Size = New System.Drawing.Size(168, 20)
        Me.optNameMatchKbn0.TabIndex = 0
        Me.optNameMatchKbn0.TabStop = true
        Me.optNameMatchKbn0.Text = "名称照合機能優先"
        '
        'pnlSuitochoDenpyoNumbering
        '
        Me.pnlSuitochoDenpyoNumbering.Controls.Add(Me.lblSuitochoDenpyoNumbering)
        Me.pnlSuitochoDenpyoNumbering.Controls.Add(Me.optSuitochoDenpyoNumbering0)
        Me.pnlSuitochoDenpyoNumbering.Controls.Add(Me.optSuitochoDenpyoNumbering1)
        Me.pnlSuitochoDenpyoNumbering.Location = New System.Drawing.Point(5, 19)
        Me.pnlSuitochoDenpyoNumbering.Name = "pnlSuitochoDenpyoNumbering"
        Me.pnlSuitochoDenpyoNumbering.Size = New System.Drawing.Size(472, 22)
        Me.pnlSuitochoDenpyoNumbering.TabIndex = 0
        '
        'lblSuitochoDenpyoNumbering
        '
        Me.lblSuitochoDenpyoNumbering.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSuitochoDenpyoNumbering.Location = New System.Drawing.Point(0, 0)
        Me.lblSuitochoDenpyoNumbering.Name = "lblSuitochoDenpyoNumbering"
        Me.lblSuitochoDenpyoNumbering.Size = New System.Drawing.Size(125, 24)
        Me.lblSuitochoDenpyoNumbering.TabIndex = 4
        Me.lblSuitochoDenpyoNumbering.TabStop = false
        Me.lblSuitochoDenpyoNumbering.Text = "伝票番号"
        '
        'optSuitochoDenpyoNumbering0
        '
        Me.optSuitochoDenpyoNumbering0.Checked = true
        Me.optSuitochoDenpyoNumbering0.Location = New System.Drawing.Point(128, 0)
        Me.optSuitochoDenpyoNumbering0.Name = "optSuitochoDenpyoNumbering0"
        Me.optSuitochoDenpyoNumbering0.Size = New System.Drawing.Size(177, 20)
        Me.optSuitochoDenpyoNumbering0.TabIndex = 0
        Me.optSuitochoDenpyoNumbering0.TabStop = true
        Me.optSuitochoDenpyoNumbering0.Text = "読み取った番号を設定"
        '
        'optSuitochoDenpyoNumbering1
        '
        Me.optSuitochoDenpyoNumbering1.Location = New System.Drawing.Point(305, 0)
        Me.optSuitochoDenpyoNumbering1.Name = "optSuitochoDenpyoNumbering1"
        Me.optSuitochoDenpyoNumbering1.Size = New System.Drawing.Size(164, 20)
        Me.optSuitochoDenpyoNumbering1.TabIndex = 1
        Me.optSuitochoDenpyoNumbering1.Text = "自動採番"
        '
        'chkUseNameMatch
        '
        Me.chkUseNameMatch.Checked = true
        Me.chkUseNameMatch.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUseNameMatch.Location = New System.Drawing.Point(8, 42)
        Me.chkUseNameMatch.Name = "chkUseNameMatch"
        Me.chkUseNameMatch.Size = New System.Drawing.Size(395, 20)
        Me.chkUseNameMatch.TabIndex = 1
        Me.chkUseNameMatch.Text = "名称照合機能を使用する"
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.gpbInputAreaSetting)
        Me.grpSetting.Controls.Add(Me.gpbCreditDate)
        Me.grpSetting.Controls.Add(Me.gpbKomonsakiLocalFolder)
        Me.grpSetting.Controls.Add(Me.gpbSmartStrage)
        Me.grpSetting.Controls.Add(Me.gpbShogakuTokurei)
        Me.grpSetting.Controls.Add(Me.gpbKikanDefault)
        Me.grpSetting.Controls.Add(Me.gpbSuitocho)
        Me.grpSetting.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.grpSetting.Location = New System.Drawing.Point(8, 53)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(1004, 507)
        Me.grpSetting.TabIndex = 0
        '
        'gpbSmartStrage
        '
        Me.gpbSmartStrage.Controls.Add(Me.pnlStrageOrder)
        Me.gpbSmartStrage.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance32.ForeColor = System.Drawing.Color.Blue
        Me.gpbSmartStrage.HeaderAppearance = Appearance32
        Me.gpbSmartStrage.Location = New System.Drawing.Point(3, 236)
        Me.gpbSmartStrage.Name = "gpbSmartStrage"
        Me.gpbSmartStrage.Size = New System.Drawing.Size(493, 56)
        Me.gpbSmartStrage.TabIndex = 3
        Me.gpbSmartStrage.Text = "スマート・ストレージ取込"
        '
        'pnlStrageOrder
        '
        Me.pnlStrageOrder.Controls.Add(Me.lblStrageOrder)
        Me.pnlStrageOrder.Controls.Add(Me.optStrageOrder0)
        Me.pnlStrageOrder.Controls.Add(Me.optStrageOrder1)
        Me.pnlStrageOrder.Location = New System.Drawing.Point(14, 22)
        Me.pnlStrageOrder.Name = "pnlStrageOrder"
        Me.pnlStrageOrder.Size = New System.Drawing.Size(477, 22)
        Me.pnlStrageOrder.TabIndex = 0
        '
        'lblStrageOrder
        '
        Me.lblStrageOrder.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblStrageOrder.Location = New System.Drawing.Point(0, 0)
        Me.lblStrageOrder.Name = "lblStrageOrder"
        Me.lblStrageOrder.Size = New System.Drawing.Size(125, 24)
        Me.lblStrageOrder.TabIndex = 4
        Me.lblStrageOrder.TabStop = false
        Me.lblStrageOrder.Text = "取込順序"
        '
        'optStrageOrder0
        '
        Me.optStrageOrder0.Checked = true
        Me.optStrageOrder0.Location = New System.Drawing.Point(128, 0)
        Me.optStrageOrder0.Name = "optStrageOrder0"
        Me.optStrageOrder0.Size = New System.Drawing.Size(177, 20)
        Me.optStrageOrder0.TabIndex = 0
        Me.optStrageOrder0.TabStop = true
        Me.optStrageOrder0.Text = "ﾌｫﾙﾀﾞ・種類・取引日順"
        '
        'optStrageOrder1
        '
        Me.optStrageOrder1.Location = New System.Drawing.Point(305, 0)
        Me.optStrageOrder1.Name = "optStrageOrder1"
        Me.optStrageOrder1.Size = New System.Drawing.Size(174, 20)
        Me.optStrageOrder1.TabIndex = 1
        Me.optStrageOrder1.Text = "証憑登録(更新日時)順"
        '
        'gpbShogakuTokurei
        '
        Me.gpbShogakuTokurei.Controls.Add(Me.pnlShogakuTokurei)
        Me.gpbShogakuTokurei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance39.ForeColor = System.Drawing.Color.Blue
        Me.gpbShogakuTokurei.HeaderAppearance = Appearance39
        Me.gpbShogakuTokurei.Location = New System.Drawing.Point(3, 298)
        Me.gpbShogakuTokurei.Name = "gpbShogakuTokurei"
        Me.gpbShogakuTokurei.Size = New System.Drawing.Size(493, 56)
        Me.gpbShogakuTokurei.TabIndex = 4
        Me.gpbShogakuTokurei.Text = "その他"
        Me.gpbShogakuTokurei.Visible = false
        '
        'pnlShogakuTokurei
        '
        Me.pnlShogakuTokurei.Controls.Add(Me.lblShogakuTokurei)
        Me.pnlShogakuTokurei.Controls.Add(Me.optShogakuTokurei0)
        Me.pnlShogakuTokurei.Controls.Add(Me.optShogakuTokurei1)
        Me.pnlShogakuTokurei.Location = New System.Drawing.Point(14, 22)
        Me.pnlShogakuTokurei.Name = "pnlShogakuTokurei"
        Me.pnlShogakuTokurei.Size = New System.Drawing.Size(472, 22)
        Me.pnlShogakuTokurei.TabIndex = 0
        '
        'lblShogakuTokurei
        '
        Me.lblShogakuTokurei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShogakuTokurei.Location = New System.Drawing.Point(0, 0)
        Me.lblShogakuTokurei.Name = "lblShogakuTokurei"
        Me.lblShogakuTokurei.Size = New System.Drawing.Size(125, 24)
        Me.lblShogakuTokurei.TabIndex = 4
        Me.lblShogakuTokurei.TabStop = false
        Me.lblShogakuTokurei.Text = "少額特例"
        '
        'optShogakuTokurei0
        '
        Me.optShogakuTokurei0.Checked = true
        Me.optShogakuTokurei0.Location = New System.Drawing.Point(128, 0)
        Me.optShogakuTokurei0.Name = "optShogakuTokurei0"
        Me.optShogakuTokurei0.Size = New System.Drawing.Size(177, 20)
        Me.optShogakuTokurei0.TabIndex = 0
        Me.optShogakuTokurei0.TabStop = true
        Me.optShogakuTokurei0.Text = "非該当"
        '
        'optShogakuTokurei1
        '
        Me.optShogakuTokurei1.Location = New System.Drawing.Point(305, 0)
        Me.optShogakuTokurei1.Name = "optShogakuTokurei1"
        Me.optShogakuTokurei1.Size = New System.Drawing.Size(164, 20)
        Me.optShogakuTokurei1.TabIndex = 1
        Me.optShogakuTokurei1.Text = "該当"
        '
        'mtsNameMatchThresholds
        '
        Me.mtsNameMatchThresholds.LabelPosition = Zai.Ms.UI.ZaiMsMultiThresholdSliderEditor.LabelPositionType.Top
        Me.mtsNameMatchThresholds.Location = New System.Drawing.Point(108, 70)
        Me.mtsNameMatchThresholds.MaxValue = 99
        Me.mtsNameMatchThresholds.MinValue = 30
        Me.mtsNameMatchThresholds.Name = "mtsNameMatchThresholds"
        Me.mtsNameMatchThresholds.SegmentColors = CType(resources.GetObject("mtsNameMatchThresholds.SegmentColors"),System.Collections.Generic.List(Of System.Drawing.Color))
        Me.mtsNameMatchThresholds.Size = New System.Drawing.Size(362, 45)
        Me.mtsNameMatchThresholds.TabIndex = 3
        Me.mtsNameMatchThresholds.TabStop = false
        '
        'frmZaiMsFintechSetting
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.grpSetting)
        Me.Name = "frmZaiMsFintechSetting"
        Me.Text = "スマート・インプット＆外部データ取込 共通設定"
        Me.Controls.SetChildIndex(Me.grpSetting, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.gpbKikanDefault, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKikanDefault.ResumeLayout(false)
        Me.pnlKikanToDefault.ResumeLayout(false)
        Me.pnlKikanFromDefault.ResumeLayout(false)
        CType(Me.gpbInputAreaSetting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInputAreaSetting.ResumeLayout(false)
        Me.pnlTekiyoSetItem.ResumeLayout(false)
        Me.pnlShohizeiFocus.ResumeLayout(false)
        Me.pnlGuideDisplay.ResumeLayout(false)
        CType(Me.gpbCreditDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbCreditDate.ResumeLayout(false)
        Me.pnlCreditDate.ResumeLayout(false)
        CType(Me.gpbKomonsakiLocalFolder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKomonsakiLocalFolder.ResumeLayout(false)
        Me.pnlImageLock.ResumeLayout(false)
        Me.pnlKomonsakiLocalFolder.ResumeLayout(false)
        CType(Me.gpbSuitocho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSuitocho.ResumeLayout(false)
        Me.pnlUseNameMatch.ResumeLayout(false)
        CType(Me.chkUseNameMatchTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNameMatchThresholds.ResumeLayout(false)
        CType(Me.chkUnKamokuSelectJiMapDivert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNameMatchThreshold1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNameMatchForUnUsedSummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNameMatchTekiyoThreshold.ResumeLayout(false)
        CType(Me.txtNameMatchTekiyoThreshold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNameMatchThreshold4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNameMatchThreshold3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNameMatchThreshold2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUnIdentifiedNotNameMatch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNameMatchKbn.ResumeLayout(false)
        Me.pnlSuitochoDenpyoNumbering.ResumeLayout(false)
        CType(Me.chkUseNameMatch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSetting.ResumeLayout(false)
        CType(Me.gpbSmartStrage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSmartStrage.ResumeLayout(false)
        Me.pnlStrageOrder.ResumeLayout(false)
        CType(Me.gpbShogakuTokurei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShogakuTokurei.ResumeLayout(false)
        Me.pnlShogakuTokurei.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub

End Class
