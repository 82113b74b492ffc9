Partial Class frmZaiSwKinoSelect
    Inherits Zai.Fw.UI.frmZaiFwFormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance１ As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance２ As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance３ As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance４ As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance５ As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance６ As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance７ As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance８ As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gpbShiwakeFontSize = New Framework.UI.JalnorexGroupBox()
        Me.optShiwakeFontSize2 = New Framework.UI.JalnorexRadioButton()
        Me.optShiwakeFontSize1 = New Framework.UI.JalnorexRadioButton()
        Me.optShiwakeFontSize0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbShiwakeRowKbn = New Framework.UI.JalnorexGroupBox()
        Me.optShiwakeRowKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optShiwakeRowKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbShiwakeSortNumber = New Framework.UI.JalnorexGroupBox()
        Me.optShiwakeSortNumber1 = New Framework.UI.JalnorexRadioButton()
        Me.optShiwakeSortNumber2 = New Framework.UI.JalnorexRadioButton()
        Me.optShiwakeSortNumber0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbSuitouchoIchiranDispKbn = New Framework.UI.JalnorexGroupBox()
        Me.optSuitouchoIchiranDispKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optSuitouchoIchiranDispKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.gpbTekiyoFuriganaSearchKbn = New Framework.UI.JalnorexGroupBox()
        Me.optTekiyoFuriganaSearchKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optTekiyoFuriganaSearchKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbKanjoGuideSortNumber = New Framework.UI.JalnorexGroupBox()
        Me.optKanjoGuideSortNumber1 = New Framework.UI.JalnorexRadioButton()
        Me.optKanjoGuideSortNumber0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbTekiyoGuideSortNumber = New Framework.UI.JalnorexGroupBox()
        Me.optTekiyoGuideSortNumber2 = New Framework.UI.JalnorexRadioButton()
        Me.optTekiyoGuideSortNumber1 = New Framework.UI.JalnorexRadioButton()
        Me.optTekiyoGuideSortNumber0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbShiwakeInputGuideDisp = New Framework.UI.JalnorexGroupBox()
        Me.pnlKanjoGuideDispKbn = New Framework.UI.JalnorexPanel()
        Me.optKanjoGuideDispKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optKanjoGuideDispKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.pnlHojoGuideDispKbn = New Framework.UI.JalnorexPanel()
        Me.optHojoGuideDispKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optHojoGuideDispKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.pnlBumonGuideDispKbn = New Framework.UI.JalnorexPanel()
        Me.optBumonGuideDispKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optBumonGuideDispKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.pnlTekiyoGuideDispKbn = New Framework.UI.JalnorexPanel()
        Me.optTekiyoGuideDispKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optTekiyoGuideDispKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.pnlShohizeiGuideDispKbn = New Framework.UI.JalnorexPanel()
        Me.optShohizeiGuideDispKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optShohizeiGuideDispKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.uclKanjoGuideDispKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclHojoGuideDispKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclBumonGuideDispKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclTekiyoGuideDispKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclShohizeiGuideDispKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlZandakaDispKbn = New Framework.UI.JalnorexPanel()
        Me.optZandakaDispKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optZandakaDispKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.gpbZandakaDispKbn = New Framework.UI.JalnorexGroupBox()
        Me.pnlZandakaDispKamoku = New Framework.UI.JalnorexPanel()
        Me.JalnorexLine1 = New Framework.UI.JalnorexLine()
        Me.pnlZandakaList = New Framework.UI.JalnorexPanel()
        Me.txtHyojiName1 = New Framework.UI.JalnorexTextEditor()
        Me.txtHyojiName8 = New Framework.UI.JalnorexTextEditor()
        Me.txtHyojiName7 = New Framework.UI.JalnorexTextEditor()
        Me.txtHyojiName6 = New Framework.UI.JalnorexTextEditor()
        Me.txtHyojiName2 = New Framework.UI.JalnorexTextEditor()
        Me.txtHyojiName3 = New Framework.UI.JalnorexTextEditor()
        Me.txtHyojiName4 = New Framework.UI.JalnorexTextEditor()
        Me.txtHyojiName5 = New Framework.UI.JalnorexTextEditor()
        Me.txtHyojiHojoName17 = New Framework.UI.JalnorexTextEditor()
        Me.txtHyojiName17 = New Framework.UI.JalnorexTextEditor()
        Me.uclZandakaKamokuNaibuID17 = New Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.txtHyojiHojoName16 = New Framework.UI.JalnorexTextEditor()
        Me.txtHyojiName16 = New Framework.UI.JalnorexTextEditor()
        Me.uclZandakaKamokuNaibuID16 = New Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.txtHyojiHojoName15 = New Framework.UI.JalnorexTextEditor()
        Me.txtHyojiName15 = New Framework.UI.JalnorexTextEditor()
        Me.uclZandakaKamokuNaibuID15 = New Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.txtHyojiHojoName14 = New Framework.UI.JalnorexTextEditor()
        Me.txtHyojiName14 = New Framework.UI.JalnorexTextEditor()
        Me.uclZandakaKamokuNaibuID14 = New Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.txtHyojiHojoName13 = New Framework.UI.JalnorexTextEditor()
        Me.txtHyojiName13 = New Framework.UI.JalnorexTextEditor()
        Me.uclZandakaKamokuNaibuID13 = New Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.txtHyojiHojoName12 = New Framework.UI.JalnorexTextEditor()
        Me.txtHyojiName12 = New Framework.UI.JalnorexTextEditor()
        Me.uclZandakaKamokuNaibuID12 = New Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.txtHyojiHojoName11 = New Framework.UI.JalnorexTextEditor()
        Me.txtHyojiName11 = New Framework.UI.JalnorexTextEditor()
        Me.uclZandakaKamokuNaibuID11 = New Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.uclZandakaKamokuNaibuID1 = New Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.uclZandakaKamokuNaibuID2 = New Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.uclZandakaKamokuNaibuID3 = New Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.txtHyojiHojoName10 = New Framework.UI.JalnorexTextEditor()
        Me.uclZandakaKamokuNaibuID4 = New Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.txtHyojiName10 = New Framework.UI.JalnorexTextEditor()
        Me.uclZandakaKamokuNaibuID5 = New Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.txtHyojiHojoName9 = New Framework.UI.JalnorexTextEditor()
        Me.uclZandakaKamokuNaibuID6 = New Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.txtHyojiName9 = New Framework.UI.JalnorexTextEditor()
        Me.uclZandakaKamokuNaibuID7 = New Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.txtHyojiHojoName8 = New Framework.UI.JalnorexTextEditor()
        Me.uclZandakaKamokuNaibuID8 = New Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.uclZandakaKamokuNaibuID9 = New Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.txtHyojiHojoName7 = New Framework.UI.JalnorexTextEditor()
        Me.uclZandakaKamokuNaibuID10 = New Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.txtHyojiHojoName6 = New Framework.UI.JalnorexTextEditor()
        Me.txtHyojiHojoName1 = New Framework.UI.JalnorexTextEditor()
        Me.JalnorexLine9 = New Framework.UI.JalnorexLine()
        Me.txtHyojiHojoName2 = New Framework.UI.JalnorexTextEditor()
        Me.JalnorexLine8 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Framework.UI.JalnorexLine()
        Me.txtHyojiHojoName3 = New Framework.UI.JalnorexTextEditor()
        Me.JalnorexLine6 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Framework.UI.JalnorexLine()
        Me.txtHyojiHojoName4 = New Framework.UI.JalnorexTextEditor()
        Me.JalnorexLine4 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Framework.UI.JalnorexLine()
        Me.txtHyojiHojoName5 = New Framework.UI.JalnorexTextEditor()
        Me.JalnorexLine2 = New Framework.UI.JalnorexLine()
        Me.linKamokuHojoCode2 = New Framework.UI.JalnorexLine()
        Me.chkOptimumFont = New Framework.UI.JalnorexCheckEditor()
        Me.lblZandakaDispKbn = New Framework.UI.JalnorexLabel()
        Me.lblHyojiHojoName = New Framework.UI.JalnorexLabel()
        Me.linHeader2 = New Framework.UI.JalnorexLine()
        Me.linHeader1 = New Framework.UI.JalnorexLine()
        Me.linHeader0 = New Framework.UI.JalnorexLine()
        Me.lblHyojiName = New Framework.UI.JalnorexLabel()
        Me.lblZandakaHojo = New Framework.UI.JalnorexLabel()
        Me.lblZandakaKamoku = New Framework.UI.JalnorexLabel()
        Me.lblZandakaKamokuNaibuID = New Framework.UI.JalnorexLabel()
        Me.pnlZandakaDispEmbedPosition = New Framework.UI.JalnorexPanel()
        Me.optZandakaDispEmbedPosition2 = New Framework.UI.JalnorexRadioButton()
        Me.optZandakaDispEmbedPosition3 = New Framework.UI.JalnorexRadioButton()
        Me.uclZandakaDispEmbedPosition = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optZandakaDispEmbedPosition0 = New Framework.UI.JalnorexRadioButton()
        Me.optZandakaDispEmbedPosition1 = New Framework.UI.JalnorexRadioButton()
        Me.pnlZandakaDispPosition = New Framework.UI.JalnorexPanel()
        Me.uclZandakaDispPosition = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optZandakaDispPosition0 = New Framework.UI.JalnorexRadioButton()
        Me.optZandakaDispPosition1 = New Framework.UI.JalnorexRadioButton()
        Me.linZandakaKamoku = New Framework.UI.JalnorexLine()
        Me.gpbShiwakeJishoKbn = New Framework.UI.JalnorexGroupBox()
        Me.optShiwakeJishoKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optShiwakeJishoKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbDenpyoNumberSaibanKbn = New Framework.UI.JalnorexGroupBox()
        Me.optDenpyoNumberSaibanKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optDenpyoNumberSaibanKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optDenpyoNumberSaibanKbn2 = New Framework.UI.JalnorexRadioButton()
        Me.optDelSlipDispKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optDelSlipDispKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.gpbDelSlipDispKbn = New Framework.UI.JalnorexGroupBox()
        Me.gpbImageDispPotision = New Framework.UI.JalnorexGroupBox()
        Me.chkImageDisplay = New Framework.UI.JalnorexCheckEditor()
        Me.pnlImageDispPotision = New Framework.UI.JalnorexPanel()
        Me.lblImageDispPotision = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optImageDispPotision0 = New Framework.UI.JalnorexRadioButton()
        Me.optImageDispPotision2 = New Framework.UI.JalnorexRadioButton()
        Me.optImageDispPotision1 = New Framework.UI.JalnorexRadioButton()
        CType(Me.gpbShiwakeFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiwakeFontSize.SuspendLayout()
        CType(Me.gpbShiwakeRowKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiwakeRowKbn.SuspendLayout()
        CType(Me.gpbShiwakeSortNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiwakeSortNumber.SuspendLayout()
        CType(Me.gpbSuitouchoIchiranDispKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSuitouchoIchiranDispKbn.SuspendLayout()
        CType(Me.gpbTekiyoFuriganaSearchKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTekiyoFuriganaSearchKbn.SuspendLayout()
        CType(Me.gpbKanjoGuideSortNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKanjoGuideSortNumber.SuspendLayout()
        CType(Me.gpbTekiyoGuideSortNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTekiyoGuideSortNumber.SuspendLayout()
        CType(Me.gpbShiwakeInputGuideDisp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiwakeInputGuideDisp.SuspendLayout()
        Me.pnlKanjoGuideDispKbn.SuspendLayout()
        Me.pnlHojoGuideDispKbn.SuspendLayout()
        Me.pnlBumonGuideDispKbn.SuspendLayout()
        Me.pnlTekiyoGuideDispKbn.SuspendLayout()
        Me.pnlShohizeiGuideDispKbn.SuspendLayout()
        Me.pnlZandakaDispKbn.SuspendLayout()
        CType(Me.gpbZandakaDispKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbZandakaDispKbn.SuspendLayout()
        Me.pnlZandakaDispKamoku.SuspendLayout()
        Me.pnlZandakaList.SuspendLayout()
        CType(Me.txtHyojiName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiHojoName17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiHojoName16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiHojoName15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiHojoName14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiHojoName13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiHojoName12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiHojoName11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiHojoName10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiHojoName9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiHojoName8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiHojoName7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiHojoName6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiHojoName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiHojoName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiHojoName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiHojoName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiHojoName5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOptimumFont, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZandakaDispEmbedPosition.SuspendLayout()
        Me.pnlZandakaDispPosition.SuspendLayout()
        CType(Me.gpbShiwakeJishoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiwakeJishoKbn.SuspendLayout()
        CType(Me.gpbDenpyoNumberSaibanKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbDenpyoNumberSaibanKbn.SuspendLayout()
        CType(Me.gpbDelSlipDispKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbDelSlipDispKbn.SuspendLayout()
        CType(Me.gpbImageDispPotision, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbImageDispPotision.SuspendLayout()
        CType(Me.chkImageDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlImageDispPotision.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.Size = New System.Drawing.Size(1008, 36)
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Location = New System.Drawing.Point(0, 675)
        Me.staBaseStatusBar.Size = New System.Drawing.Size(1008, 22)
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.Location = New System.Drawing.Point(0, 637)
        Me.uclBaseFunction.Size = New System.Drawing.Size(1008, 38)
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Location = New System.Drawing.Point(902, 579)
        Me.btnBaseAffirmation.TabIndex = 12
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 562)
        Me.uclBaseFixGuide.Size = New System.Drawing.Size(1008, 75)
        '
        'gpbShiwakeFontSize
        '
        Me.gpbShiwakeFontSize.Controls.Add(Me.optShiwakeFontSize2)
        Me.gpbShiwakeFontSize.Controls.Add(Me.optShiwakeFontSize1)
        Me.gpbShiwakeFontSize.Controls.Add(Me.optShiwakeFontSize0)
        Me.gpbShiwakeFontSize.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance１.ForeColor = System.Drawing.Color.Blue
        Me.gpbShiwakeFontSize.HeaderAppearance = Appearance１
        Me.gpbShiwakeFontSize.Location = New System.Drawing.Point(16, 43)
        Me.gpbShiwakeFontSize.Name = "gpbShiwakeFontSize"
        Me.gpbShiwakeFontSize.Size = New System.Drawing.Size(418, 45)
        Me.gpbShiwakeFontSize.TabIndex = 0
        Me.gpbShiwakeFontSize.Text = "仕訳入力画面の文字サイズ"
        '
        'optShiwakeFontSize2
        '
        Me.optShiwakeFontSize2.Location = New System.Drawing.Point(272, 20)
        Me.optShiwakeFontSize2.Name = "optShiwakeFontSize2"
        Me.optShiwakeFontSize2.Size = New System.Drawing.Size(56, 20)
        Me.optShiwakeFontSize2.TabIndex = 2
        Me.optShiwakeFontSize2.TabStop = True
        Me.optShiwakeFontSize2.Text = "最大"
        '
        'optShiwakeFontSize1
        '
        Me.optShiwakeFontSize1.Location = New System.Drawing.Point(160, 20)
        Me.optShiwakeFontSize1.Name = "optShiwakeFontSize1"
        Me.optShiwakeFontSize1.Size = New System.Drawing.Size(40, 20)
        Me.optShiwakeFontSize1.TabIndex = 1
        Me.optShiwakeFontSize1.TabStop = True
        Me.optShiwakeFontSize1.Text = "大"
        '
        'optShiwakeFontSize0
        '
        Me.optShiwakeFontSize0.Location = New System.Drawing.Point(16, 20)
        Me.optShiwakeFontSize0.Name = "optShiwakeFontSize0"
        Me.optShiwakeFontSize0.Size = New System.Drawing.Size(56, 20)
        Me.optShiwakeFontSize0.TabIndex = 0
        Me.optShiwakeFontSize0.TabStop = True
        Me.optShiwakeFontSize0.Text = "標準"
        '
        'gpbShiwakeRowKbn
        '
        Me.gpbShiwakeRowKbn.Controls.Add(Me.optShiwakeRowKbn1)
        Me.gpbShiwakeRowKbn.Controls.Add(Me.optShiwakeRowKbn0)
        Me.gpbShiwakeRowKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance２.ForeColor = System.Drawing.Color.Blue
        Me.gpbShiwakeRowKbn.HeaderAppearance = Appearance２
        Me.gpbShiwakeRowKbn.Location = New System.Drawing.Point(16, 92)
        Me.gpbShiwakeRowKbn.Name = "gpbShiwakeRowKbn"
        Me.gpbShiwakeRowKbn.Size = New System.Drawing.Size(418, 45)
        Me.gpbShiwakeRowKbn.TabIndex = 1
        Me.gpbShiwakeRowKbn.Text = "仕訳一覧の１仕訳の表示行数"
        '
        'optShiwakeRowKbn1
        '
        Me.optShiwakeRowKbn1.Location = New System.Drawing.Point(160, 20)
        Me.optShiwakeRowKbn1.Name = "optShiwakeRowKbn1"
        Me.optShiwakeRowKbn1.Size = New System.Drawing.Size(88, 20)
        Me.optShiwakeRowKbn1.TabIndex = 1
        Me.optShiwakeRowKbn1.TabStop = True
        Me.optShiwakeRowKbn1.Text = "３行表示"
        '
        'optShiwakeRowKbn0
        '
        Me.optShiwakeRowKbn0.Location = New System.Drawing.Point(16, 20)
        Me.optShiwakeRowKbn0.Name = "optShiwakeRowKbn0"
        Me.optShiwakeRowKbn0.Size = New System.Drawing.Size(88, 20)
        Me.optShiwakeRowKbn0.TabIndex = 0
        Me.optShiwakeRowKbn0.TabStop = True
        Me.optShiwakeRowKbn0.Text = "２行表示"
        '
        'gpbShiwakeSortNumber
        '
        Me.gpbShiwakeSortNumber.Controls.Add(Me.optShiwakeSortNumber1)
        Me.gpbShiwakeSortNumber.Controls.Add(Me.optShiwakeSortNumber2)
        Me.gpbShiwakeSortNumber.Controls.Add(Me.optShiwakeSortNumber0)
        Me.gpbShiwakeSortNumber.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance３.ForeColor = System.Drawing.Color.Blue
        Me.gpbShiwakeSortNumber.HeaderAppearance = Appearance３
        Me.gpbShiwakeSortNumber.Location = New System.Drawing.Point(16, 190)
        Me.gpbShiwakeSortNumber.Name = "gpbShiwakeSortNumber"
        Me.gpbShiwakeSortNumber.Size = New System.Drawing.Size(418, 45)
        Me.gpbShiwakeSortNumber.TabIndex = 3
        Me.gpbShiwakeSortNumber.Text = "仕訳一覧の表示順序"
        '
        'optShiwakeSortNumber1
        '
        Me.optShiwakeSortNumber1.Location = New System.Drawing.Point(160, 20)
        Me.optShiwakeSortNumber1.Name = "optShiwakeSortNumber1"
        Me.optShiwakeSortNumber1.Size = New System.Drawing.Size(72, 20)
        Me.optShiwakeSortNumber1.TabIndex = 1
        Me.optShiwakeSortNumber1.TabStop = True
        Me.optShiwakeSortNumber1.Text = "日付順"
        '
        'optShiwakeSortNumber2
        '
        Me.optShiwakeSortNumber2.Location = New System.Drawing.Point(272, 20)
        Me.optShiwakeSortNumber2.Name = "optShiwakeSortNumber2"
        Me.optShiwakeSortNumber2.Size = New System.Drawing.Size(104, 20)
        Me.optShiwakeSortNumber2.TabIndex = 2
        Me.optShiwakeSortNumber2.TabStop = True
        Me.optShiwakeSortNumber2.Text = "伝票番号順"
        '
        'optShiwakeSortNumber0
        '
        Me.optShiwakeSortNumber0.Location = New System.Drawing.Point(16, 20)
        Me.optShiwakeSortNumber0.Name = "optShiwakeSortNumber0"
        Me.optShiwakeSortNumber0.Size = New System.Drawing.Size(72, 20)
        Me.optShiwakeSortNumber0.TabIndex = 0
        Me.optShiwakeSortNumber0.TabStop = True
        Me.optShiwakeSortNumber0.Text = "入力順"
        '
        'gpbSuitouchoIchiranDispKbn
        '
        Me.gpbSuitouchoIchiranDispKbn.Controls.Add(Me.optSuitouchoIchiranDispKbn0)
        Me.gpbSuitouchoIchiranDispKbn.Controls.Add(Me.optSuitouchoIchiranDispKbn1)
        Me.gpbSuitouchoIchiranDispKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance４.ForeColor = System.Drawing.Color.Blue
        Me.gpbSuitouchoIchiranDispKbn.HeaderAppearance = Appearance４
        Me.gpbSuitouchoIchiranDispKbn.Location = New System.Drawing.Point(16, 239)
        Me.gpbSuitouchoIchiranDispKbn.Name = "gpbSuitouchoIchiranDispKbn"
        Me.gpbSuitouchoIchiranDispKbn.Size = New System.Drawing.Size(418, 45)
        Me.gpbSuitouchoIchiranDispKbn.TabIndex = 4
        Me.gpbSuitouchoIchiranDispKbn.Text = "出納帳形式での仕訳一覧の表示設定"
        '
        'optSuitouchoIchiranDispKbn0
        '
        Me.optSuitouchoIchiranDispKbn0.Location = New System.Drawing.Point(16, 20)
        Me.optSuitouchoIchiranDispKbn0.Name = "optSuitouchoIchiranDispKbn0"
        Me.optSuitouchoIchiranDispKbn0.Size = New System.Drawing.Size(104, 20)
        Me.optSuitouchoIchiranDispKbn0.TabIndex = 0
        Me.optSuitouchoIchiranDispKbn0.TabStop = True
        Me.optSuitouchoIchiranDispKbn0.Text = "全ての伝票"
        '
        'optSuitouchoIchiranDispKbn1
        '
        Me.optSuitouchoIchiranDispKbn1.Location = New System.Drawing.Point(160, 20)
        Me.optSuitouchoIchiranDispKbn1.Name = "optSuitouchoIchiranDispKbn1"
        Me.optSuitouchoIchiranDispKbn1.Size = New System.Drawing.Size(240, 20)
        Me.optSuitouchoIchiranDispKbn1.TabIndex = 1
        Me.optSuitouchoIchiranDispKbn1.TabStop = True
        Me.optSuitouchoIchiranDispKbn1.Text = "出納帳形式で入力した伝票のみ"
        '
        'gpbTekiyoFuriganaSearchKbn
        '
        Me.gpbTekiyoFuriganaSearchKbn.Controls.Add(Me.optTekiyoFuriganaSearchKbn1)
        Me.gpbTekiyoFuriganaSearchKbn.Controls.Add(Me.optTekiyoFuriganaSearchKbn0)
        Me.gpbTekiyoFuriganaSearchKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance５.ForeColor = System.Drawing.Color.Blue
        Me.gpbTekiyoFuriganaSearchKbn.HeaderAppearance = Appearance５
        Me.gpbTekiyoFuriganaSearchKbn.Location = New System.Drawing.Point(16, 338)
        Me.gpbTekiyoFuriganaSearchKbn.Name = "gpbTekiyoFuriganaSearchKbn"
        Me.gpbTekiyoFuriganaSearchKbn.Size = New System.Drawing.Size(418, 45)
        Me.gpbTekiyoFuriganaSearchKbn.TabIndex = 6
        Me.gpbTekiyoFuriganaSearchKbn.Text = "摘要フリガナ検索"
        '
        'optTekiyoFuriganaSearchKbn1
        '
        Me.optTekiyoFuriganaSearchKbn1.Location = New System.Drawing.Point(160, 20)
        Me.optTekiyoFuriganaSearchKbn1.Name = "optTekiyoFuriganaSearchKbn1"
        Me.optTekiyoFuriganaSearchKbn1.Size = New System.Drawing.Size(88, 20)
        Me.optTekiyoFuriganaSearchKbn1.TabIndex = 1
        Me.optTekiyoFuriganaSearchKbn1.TabStop = True
        Me.optTekiyoFuriganaSearchKbn1.Text = "使用する"
        '
        'optTekiyoFuriganaSearchKbn0
        '
        Me.optTekiyoFuriganaSearchKbn0.Location = New System.Drawing.Point(16, 20)
        Me.optTekiyoFuriganaSearchKbn0.Name = "optTekiyoFuriganaSearchKbn0"
        Me.optTekiyoFuriganaSearchKbn0.Size = New System.Drawing.Size(104, 20)
        Me.optTekiyoFuriganaSearchKbn0.TabIndex = 0
        Me.optTekiyoFuriganaSearchKbn0.TabStop = True
        Me.optTekiyoFuriganaSearchKbn0.Text = "使用しない"
        '
        'gpbKanjoGuideSortNumber
        '
        Me.gpbKanjoGuideSortNumber.Controls.Add(Me.optKanjoGuideSortNumber1)
        Me.gpbKanjoGuideSortNumber.Controls.Add(Me.optKanjoGuideSortNumber0)
        Me.gpbKanjoGuideSortNumber.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance６.ForeColor = System.Drawing.Color.Blue
        Me.gpbKanjoGuideSortNumber.HeaderAppearance = Appearance６
        Me.gpbKanjoGuideSortNumber.Location = New System.Drawing.Point(16, 435)
        Me.gpbKanjoGuideSortNumber.Name = "gpbKanjoGuideSortNumber"
        Me.gpbKanjoGuideSortNumber.Size = New System.Drawing.Size(418, 45)
        Me.gpbKanjoGuideSortNumber.TabIndex = 8
        Me.gpbKanjoGuideSortNumber.Text = "勘定科目ガイドの表示順序"
        '
        'optKanjoGuideSortNumber1
        '
        Me.optKanjoGuideSortNumber1.Location = New System.Drawing.Point(160, 20)
        Me.optKanjoGuideSortNumber1.Name = "optKanjoGuideSortNumber1"
        Me.optKanjoGuideSortNumber1.Size = New System.Drawing.Size(120, 20)
        Me.optKanjoGuideSortNumber1.TabIndex = 1
        Me.optKanjoGuideSortNumber1.TabStop = True
        Me.optKanjoGuideSortNumber1.Text = "科目コード順"
        '
        'optKanjoGuideSortNumber0
        '
        Me.optKanjoGuideSortNumber0.Location = New System.Drawing.Point(16, 20)
        Me.optKanjoGuideSortNumber0.Name = "optKanjoGuideSortNumber0"
        Me.optKanjoGuideSortNumber0.Size = New System.Drawing.Size(120, 20)
        Me.optKanjoGuideSortNumber0.TabIndex = 0
        Me.optKanjoGuideSortNumber0.TabStop = True
        Me.optKanjoGuideSortNumber0.Text = "使用科目優先"
        '
        'gpbTekiyoGuideSortNumber
        '
        Me.gpbTekiyoGuideSortNumber.Controls.Add(Me.optTekiyoGuideSortNumber2)
        Me.gpbTekiyoGuideSortNumber.Controls.Add(Me.optTekiyoGuideSortNumber1)
        Me.gpbTekiyoGuideSortNumber.Controls.Add(Me.optTekiyoGuideSortNumber0)
        Me.gpbTekiyoGuideSortNumber.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance７.ForeColor = System.Drawing.Color.Blue
        Me.gpbTekiyoGuideSortNumber.HeaderAppearance = Appearance７
        Me.gpbTekiyoGuideSortNumber.Location = New System.Drawing.Point(16, 484)
        Me.gpbTekiyoGuideSortNumber.Name = "gpbTekiyoGuideSortNumber"
        Me.gpbTekiyoGuideSortNumber.Size = New System.Drawing.Size(418, 45)
        Me.gpbTekiyoGuideSortNumber.TabIndex = 9
        Me.gpbTekiyoGuideSortNumber.Text = "摘要ガイドの表示順序"
        '
        'optTekiyoGuideSortNumber2
        '
        Me.optTekiyoGuideSortNumber2.Location = New System.Drawing.Point(280, 20)
        Me.optTekiyoGuideSortNumber2.Name = "optTekiyoGuideSortNumber2"
        Me.optTekiyoGuideSortNumber2.Size = New System.Drawing.Size(104, 20)
        Me.optTekiyoGuideSortNumber2.TabIndex = 2
        Me.optTekiyoGuideSortNumber2.TabStop = True
        Me.optTekiyoGuideSortNumber2.Text = "使用頻度順"
        '
        'optTekiyoGuideSortNumber1
        '
        Me.optTekiyoGuideSortNumber1.Location = New System.Drawing.Point(160, 20)
        Me.optTekiyoGuideSortNumber1.Name = "optTekiyoGuideSortNumber1"
        Me.optTekiyoGuideSortNumber1.Size = New System.Drawing.Size(72, 20)
        Me.optTekiyoGuideSortNumber1.TabIndex = 1
        Me.optTekiyoGuideSortNumber1.TabStop = True
        Me.optTekiyoGuideSortNumber1.Text = "50音順"
        '
        'optTekiyoGuideSortNumber0
        '
        Me.optTekiyoGuideSortNumber0.Location = New System.Drawing.Point(16, 20)
        Me.optTekiyoGuideSortNumber0.Name = "optTekiyoGuideSortNumber0"
        Me.optTekiyoGuideSortNumber0.Size = New System.Drawing.Size(72, 20)
        Me.optTekiyoGuideSortNumber0.TabIndex = 0
        Me.optTekiyoGuideSortNumber0.TabStop = True
        Me.optTekiyoGuideSortNumber0.Text = "登録順"
        '
        'gpbShiwakeInputGuideDisp
        '
        Me.gpbShiwakeInputGuideDisp.Controls.Add(Me.pnlKanjoGuideDispKbn)
        Me.gpbShiwakeInputGuideDisp.Controls.Add(Me.pnlHojoGuideDispKbn)
        Me.gpbShiwakeInputGuideDisp.Controls.Add(Me.pnlBumonGuideDispKbn)
        Me.gpbShiwakeInputGuideDisp.Controls.Add(Me.pnlTekiyoGuideDispKbn)
        Me.gpbShiwakeInputGuideDisp.Controls.Add(Me.pnlShohizeiGuideDispKbn)
        Me.gpbShiwakeInputGuideDisp.Controls.Add(Me.uclKanjoGuideDispKbn)
        Me.gpbShiwakeInputGuideDisp.Controls.Add(Me.uclHojoGuideDispKbn)
        Me.gpbShiwakeInputGuideDisp.Controls.Add(Me.uclBumonGuideDispKbn)
        Me.gpbShiwakeInputGuideDisp.Controls.Add(Me.uclTekiyoGuideDispKbn)
        Me.gpbShiwakeInputGuideDisp.Controls.Add(Me.uclShohizeiGuideDispKbn)
        Me.gpbShiwakeInputGuideDisp.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance８.ForeColor = System.Drawing.Color.Blue
        Me.gpbShiwakeInputGuideDisp.HeaderAppearance = Appearance８
        Me.gpbShiwakeInputGuideDisp.Location = New System.Drawing.Point(508, 111)
        Me.gpbShiwakeInputGuideDisp.Name = "gpbShiwakeInputGuideDisp"
        Me.gpbShiwakeInputGuideDisp.Size = New System.Drawing.Size(418, 134)
        Me.gpbShiwakeInputGuideDisp.TabIndex = 11
        Me.gpbShiwakeInputGuideDisp.Text = "仕訳入力ガイドの表示"
        '
        'pnlKanjoGuideDispKbn
        '
        Me.pnlKanjoGuideDispKbn.Controls.Add(Me.optKanjoGuideDispKbn0)
        Me.pnlKanjoGuideDispKbn.Controls.Add(Me.optKanjoGuideDispKbn1)
        Me.pnlKanjoGuideDispKbn.Location = New System.Drawing.Point(160, 20)
        Me.pnlKanjoGuideDispKbn.Name = "pnlKanjoGuideDispKbn"
        Me.pnlKanjoGuideDispKbn.Size = New System.Drawing.Size(216, 20)
        Me.pnlKanjoGuideDispKbn.TabIndex = 1
        Me.pnlKanjoGuideDispKbn.TabStop = True
        '
        'optKanjoGuideDispKbn0
        '
        Me.optKanjoGuideDispKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optKanjoGuideDispKbn0.Name = "optKanjoGuideDispKbn0"
        Me.optKanjoGuideDispKbn0.Size = New System.Drawing.Size(104, 20)
        Me.optKanjoGuideDispKbn0.TabIndex = 0
        Me.optKanjoGuideDispKbn0.TabStop = True
        Me.optKanjoGuideDispKbn0.Text = "表示しない"
        '
        'optKanjoGuideDispKbn1
        '
        Me.optKanjoGuideDispKbn1.Location = New System.Drawing.Point(120, 0)
        Me.optKanjoGuideDispKbn1.Name = "optKanjoGuideDispKbn1"
        Me.optKanjoGuideDispKbn1.Size = New System.Drawing.Size(88, 20)
        Me.optKanjoGuideDispKbn1.TabIndex = 1
        Me.optKanjoGuideDispKbn1.TabStop = True
        Me.optKanjoGuideDispKbn1.Text = "表示する"
        '
        'pnlHojoGuideDispKbn
        '
        Me.pnlHojoGuideDispKbn.Controls.Add(Me.optHojoGuideDispKbn0)
        Me.pnlHojoGuideDispKbn.Controls.Add(Me.optHojoGuideDispKbn1)
        Me.pnlHojoGuideDispKbn.Location = New System.Drawing.Point(160, 42)
        Me.pnlHojoGuideDispKbn.Name = "pnlHojoGuideDispKbn"
        Me.pnlHojoGuideDispKbn.Size = New System.Drawing.Size(216, 20)
        Me.pnlHojoGuideDispKbn.TabIndex = 2
        Me.pnlHojoGuideDispKbn.TabStop = True
        '
        'optHojoGuideDispKbn0
        '
        Me.optHojoGuideDispKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optHojoGuideDispKbn0.Name = "optHojoGuideDispKbn0"
        Me.optHojoGuideDispKbn0.Size = New System.Drawing.Size(104, 20)
        Me.optHojoGuideDispKbn0.TabIndex = 0
        Me.optHojoGuideDispKbn0.TabStop = True
        Me.optHojoGuideDispKbn0.Text = "表示しない"
        '
        'optHojoGuideDispKbn1
        '
        Me.optHojoGuideDispKbn1.Location = New System.Drawing.Point(120, 0)
        Me.optHojoGuideDispKbn1.Name = "optHojoGuideDispKbn1"
        Me.optHojoGuideDispKbn1.Size = New System.Drawing.Size(88, 20)
        Me.optHojoGuideDispKbn1.TabIndex = 1
        Me.optHojoGuideDispKbn1.TabStop = True
        Me.optHojoGuideDispKbn1.Text = "表示する"
        '
        'pnlBumonGuideDispKbn
        '
        Me.pnlBumonGuideDispKbn.Controls.Add(Me.optBumonGuideDispKbn0)
        Me.pnlBumonGuideDispKbn.Controls.Add(Me.optBumonGuideDispKbn1)
        Me.pnlBumonGuideDispKbn.Location = New System.Drawing.Point(160, 64)
        Me.pnlBumonGuideDispKbn.Name = "pnlBumonGuideDispKbn"
        Me.pnlBumonGuideDispKbn.Size = New System.Drawing.Size(216, 20)
        Me.pnlBumonGuideDispKbn.TabIndex = 3
        Me.pnlBumonGuideDispKbn.TabStop = True
        '
        'optBumonGuideDispKbn0
        '
        Me.optBumonGuideDispKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optBumonGuideDispKbn0.Name = "optBumonGuideDispKbn0"
        Me.optBumonGuideDispKbn0.Size = New System.Drawing.Size(104, 20)
        Me.optBumonGuideDispKbn0.TabIndex = 0
        Me.optBumonGuideDispKbn0.TabStop = True
        Me.optBumonGuideDispKbn0.Text = "表示しない"
        '
        'optBumonGuideDispKbn1
        '
        Me.optBumonGuideDispKbn1.Location = New System.Drawing.Point(120, 0)
        Me.optBumonGuideDispKbn1.Name = "optBumonGuideDispKbn1"
        Me.optBumonGuideDispKbn1.Size = New System.Drawing.Size(88, 20)
        Me.optBumonGuideDispKbn1.TabIndex = 1
        Me.optBumonGuideDispKbn1.TabStop = True
        Me.optBumonGuideDispKbn1.Text = "表示する"
        '
        'pnlTekiyoGuideDispKbn
        '
        Me.pnlTekiyoGuideDispKbn.Controls.Add(Me.optTekiyoGuideDispKbn0)
        Me.pnlTekiyoGuideDispKbn.Controls.Add(Me.optTekiyoGuideDispKbn1)
        Me.pnlTekiyoGuideDispKbn.Location = New System.Drawing.Point(160, 86)
        Me.pnlTekiyoGuideDispKbn.Name = "pnlTekiyoGuideDispKbn"
        Me.pnlTekiyoGuideDispKbn.Size = New System.Drawing.Size(216, 20)
        Me.pnlTekiyoGuideDispKbn.TabIndex = 4
        Me.pnlTekiyoGuideDispKbn.TabStop = True
        '
        'optTekiyoGuideDispKbn0
        '
        Me.optTekiyoGuideDispKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optTekiyoGuideDispKbn0.Name = "optTekiyoGuideDispKbn0"
        Me.optTekiyoGuideDispKbn0.Size = New System.Drawing.Size(104, 20)
        Me.optTekiyoGuideDispKbn0.TabIndex = 0
        Me.optTekiyoGuideDispKbn0.TabStop = True
        Me.optTekiyoGuideDispKbn0.Text = "表示しない"
        '
        'optTekiyoGuideDispKbn1
        '
        Me.optTekiyoGuideDispKbn1.Location = New System.Drawing.Point(120, 0)
        Me.optTekiyoGuideDispKbn1.Name = "optTekiyoGuideDispKbn1"
        Me.optTekiyoGuideDispKbn1.Size = New System.Drawing.Size(88, 20)
        Me.optTekiyoGuideDispKbn1.TabIndex = 1
        Me.optTekiyoGuideDispKbn1.TabStop = True
        Me.optTekiyoGuideDispKbn1.Text = "表示する"
        '
        'pnlShohizeiGuideDispKbn
        '
        Me.pnlShohizeiGuideDispKbn.Controls.Add(Me.optShohizeiGuideDispKbn0)
        Me.pnlShohizeiGuideDispKbn.Controls.Add(Me.optShohizeiGuideDispKbn1)
        Me.pnlShohizeiGuideDispKbn.Location = New System.Drawing.Point(160, 108)
        Me.pnlShohizeiGuideDispKbn.Name = "pnlShohizeiGuideDispKbn"
        Me.pnlShohizeiGuideDispKbn.Size = New System.Drawing.Size(216, 20)
        Me.pnlShohizeiGuideDispKbn.TabIndex = 5
        Me.pnlShohizeiGuideDispKbn.TabStop = True
        '
        'optShohizeiGuideDispKbn0
        '
        Me.optShohizeiGuideDispKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optShohizeiGuideDispKbn0.Name = "optShohizeiGuideDispKbn0"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
End Class
