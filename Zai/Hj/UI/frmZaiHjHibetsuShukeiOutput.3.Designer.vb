Partial Class frmZaiHjHibetsuShukeiOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiHjHibetsuShukeiOutput))
        Me.pnlOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.lblOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclOutputMonthColon = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKessanShiwake1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKessanShiwake0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKessanShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbSelectOutputType = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optSelectOutputType2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSelectOutputType1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSelectOutputType0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbSelectKanjoHojo = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optSelectKanjoHojo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSelectKanjoHojo0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlKanjoShitei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.gpbKanjoShiteiSelectPrintRange = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optKanjoShiteiSelectPrintRange2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKanjoShiteiSelectPrintRange1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKanjoShiteiSelectPrintRange0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbKanjoShiteiJogaiKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.linKanjoShiteiLine = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKanjoShiteiHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKanjoShiteKamokuCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKanjoShiteiHyojiName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKanjoShiteiKamokuCode1 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.txtKanjoShiteiHyojiName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKanjoShiteiKamokuCode2 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.txtKanjoShiteiHyojiName3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKanjoShiteiKamokuCode3 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.txtKanjoShiteiHyojiName4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKanjoShiteiKamokuCode4 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.txtKanjoShiteiHyojiName5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKanjoShiteiKamokuCode5 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.txtKanjoShiteiHyojiName6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKanjoShiteiKamokuCode6 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.txtKanjoShiteiHyojiName7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKanjoShiteiKamokuCode7 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.txtKanjoShiteiHyojiName8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKanjoShiteiKamokuCode8 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.txtKanjoShiteiHyojiName9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKanjoShiteiKamokuCode9 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.txtKanjoShiteiHyojiName10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKanjoShiteiKamokuCode10 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.gpbKanjoShiteiKamokuHanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.txtKanjoShiteiToKamokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKanjoShiteiToKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.lblKanjoShiteiFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKanjoShiteiFromKamokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKanjoShiteiFromKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.pnlHojoShitei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.gpbHojoShiteiSelectPrintRange = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optHojoShiteiSelectPrintRange2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optHojoShiteiSelectPrintRange1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optHojoShiteiSelectPrintRange0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbHojoShiteiHojoHanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.txtHojoShiteiToHojoName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclHojoShiteiToHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor()
        Me.txtHojoShiteiFromHojoName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblHojoShiteiFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclHojoShiteiFromHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor()
        Me.gpbHojoShiteiJogaiKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblHojoShiteiLine = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblHojoShiteiHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHojoShiteiHojoCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtHojoShiteiHyojiName10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtHojoShiteiHyojiName9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtHojoShiteiHyojiName8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtHojoShiteiHyojiName7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtHojoShiteiHyojiName6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtHojoShiteiHyojiName5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtHojoShiteiHyojiName4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtHojoShiteiHyojiName3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtHojoShiteiHyojiName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtHojoShiteiHyojiName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclHojoShiteiKamokuCode1 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor()
        Me.uclHojoShiteiKamokuCode2 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor()
        Me.uclHojoShiteiKamokuCode3 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor()
        Me.uclHojoShiteiKamokuCode4 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor()
        Me.uclHojoShiteiKamokuCode5 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor()
        Me.uclHojoShiteiKamokuCode6 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor()
        Me.uclHojoShiteiKamokuCode7 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor()
        Me.uclHojoShiteiKamokuCode8 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor()
        Me.uclHojoShiteiKamokuCode9 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor()
        Me.uclHojoShiteiKamokuCode10 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor()
        Me.pnlOutputTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optOutputTanni1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputTanni0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclOutputTanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbHojoShiteiOutputKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.txtHojoShiteiOutputKamokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclHojoShiteiOutputKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlOutputKbn.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        CType(Me.gpbSelectOutputType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSelectOutputType.SuspendLayout()
        CType(Me.gpbSelectKanjoHojo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSelectKanjoHojo.SuspendLayout()
        Me.pnlKanjoShitei.SuspendLayout()
        CType(Me.gpbKanjoShiteiSelectPrintRange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKanjoShiteiSelectPrintRange.SuspendLayout()
        CType(Me.gpbKanjoShiteiJogaiKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKanjoShiteiJogaiKamoku.SuspendLayout()
        CType(Me.txtKanjoShiteiHyojiName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKanjoShiteiHyojiName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKanjoShiteiHyojiName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKanjoShiteiHyojiName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKanjoShiteiHyojiName5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKanjoShiteiHyojiName6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKanjoShiteiHyojiName7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKanjoShiteiHyojiName8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKanjoShiteiHyojiName9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKanjoShiteiHyojiName10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKanjoShiteiKamokuHanni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKanjoShiteiKamokuHanni.SuspendLayout()
        CType(Me.txtKanjoShiteiToKamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKanjoShiteiFromKamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHojoShitei.SuspendLayout()
        CType(Me.gpbHojoShiteiSelectPrintRange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHojoShiteiSelectPrintRange.SuspendLayout()
        CType(Me.gpbHojoShiteiHojoHanni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHojoShiteiHojoHanni.SuspendLayout()
        CType(Me.txtHojoShiteiToHojoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojoShiteiFromHojoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbHojoShiteiJogaiKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHojoShiteiJogaiKamoku.SuspendLayout()
        CType(Me.txtHojoShiteiHyojiName10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojoShiteiHyojiName9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojoShiteiHyojiName8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojoShiteiHyojiName7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojoShiteiHyojiName6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojoShiteiHyojiName5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojoShiteiHyojiName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojoShiteiHyojiName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojoShiteiHyojiName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojoShiteiHyojiName1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOutputTanni.SuspendLayout()
        CType(Me.gpbHojoShiteiOutputKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHojoShiteiOutputKamoku.SuspendLayout()
        CType(Me.txtHojoShiteiOutputKamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JalnorexFixGuide1
        '
        Me.JalnorexFixGuide1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JalnorexFixGuide1.Dock = System.Windows.Forms.DockStyle.None
        Me.JalnorexFixGuide1.FixGuideString = resources.GetString("JalnorexFixGuide1.FixGuideString")
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 85)
        Me.JalnorexPanel2.TabIndex = 12
        '
        'optDirectPrint
        '
        Me.optDirectPrint.Checked = False
        Me.optDirectPrint.TabStop = False
        '
        'optFormPrint
        '
        Me.optFormPrint.Checked = True
        Me.optFormPrint.TabStop = True
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 497)
        Me.pnlPrintShurui.Visible = False
        '
        'optMultiPage
        '
        Me.optMultiPage.Enabled = True
        '
        'JalnorexGroupBox1
        '
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = Appearance4
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 528)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        Me.JalnorexPanel1.TabIndex = 2
        '
        'optSinglePage
        '
        Me.optSinglePage.Enabled = True
        '
        'uclFunction
        '
        Me.uclFunction.SF12KeyText = "全終了"
        Me.uclFunction.SF2KeyText = "案内前進"
        Me.uclFunction.SF3KeyText = "案内後退"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'lblMultiPageColon
        '
        Me.lblMultiPageColon.TabIndex = 1
        '
        'lblPrintColon
        '
        Me.lblPrintColon.TabIndex = 0
        '
        'lblOutputColon
        '
        Me.lblOutputColon.TabIndex = 5
        '
        'pnlOutputKbn
        '
        Me.pnlOutputKbn.Controls.Add(Me.uclOutputKbn)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn0)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn1)
        Me.pnlOutputKbn.Location = New System.Drawing.Point(5, 210)
        Me.pnlOutputKbn.Name = "pnlOutputKbn"
        Me.pnlOutputKbn.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputKbn.TabIndex = 3
        '
        'uclOutputKbn
        '
        Me.uclOutputKbn.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputKbn.Name = "uclOutputKbn"
        Me.uclOutputKbn.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputKbn.TabIndex = 0
        Me.uclOutputKbn.TabStop = False
        Me.uclOutputKbn.Text = "出力区分"
        '
        'optOutputKbn0
        '
        Me.optOutputKbn0.Checked = True
        Me.optOutputKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputKbn0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputKbn0.Name = "optOutputKbn0"
        Me.optOutputKbn0.Size = New System.Drawing.Size(58, 24)
        Me.optOutputKbn0.TabIndex = 1
        Me.optOutputKbn0.TabStop = True
        Me.optOutputKbn0.Text = "当期"
        '
        'optOutputKbn1
        '
        Me.optOutputKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputKbn1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputKbn1.Name = "optOutputKbn1"
        Me.optOutputKbn1.Size = New System.Drawing.Size(55, 24)
        Me.optOutputKbn1.TabIndex = 2
        Me.optOutputKbn1.Text = "翌期"
        '
        'pnlOutputMonth
        '
        Me.pnlOutputMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputMonthColon)
        Me.pnlOutputMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputMonth.Location = New System.Drawing.Point(5, 244)
        Me.pnlOutputMonth.Name = "pnlOutputMonth"
        Me.pnlOutputMonth.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputMonth.TabIndex = 4
        '
        'uclOutputMonth
        '
        Me.uclOutputMonth.GuideData = Nothing
        Me.uclOutputMonth.Location = New System.Drawing.Point(132, 4)
        Me.uclOutputMonth.Modified = False
        Me.uclOutputMonth.Name = "uclOutputMonth"
        Me.uclOutputMonth.ShiwakeStartCheck = True
        Me.uclOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclOutputMonth.TabIndex = 1
        Me.uclOutputMonth.Value = Nothing
        '
        'lblOutputMonth
        '
        Me.lblOutputMonth.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblOutputMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOutputMonth.Location = New System.Drawing.Point(162, 6)
        Me.lblOutputMonth.Name = "lblOutputMonth"
        Me.lblOutputMonth.Size = New System.Drawing.Size(24, 16)
        Me.lblOutputMonth.TabIndex = 2
        Me.lblOutputMonth.Text = "月"
        '
        'uclOutputMonthColon
        '
        Me.uclOutputMonthColon.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.uclOutputMonthColon.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputMonthColon.Name = "uclOutputMonthColon"
        Me.uclOutputMonthColon.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputMonthColon.TabIndex = 0
        Me.uclOutputMonthColon.TabStop = False
        Me.uclOutputMonthColon.Text = "出力月"
        '
        'pnlKessanShiwake
        '
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake1)
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake0)
        Me.pnlKessanShiwake.Controls.Add(Me.uclKessanShiwake)
        Me.pnlKessanShiwake.Location = New System.Drawing.Point(5, 278)
        Me.pnlKessanShiwake.Name = "pnlKessanShiwake"
        Me.pnlKessanShiwake.Size = New System.Drawing.Size(480, 28)
        Me.pnlKessanShiwake.TabIndex = 5
        '
        'optKessanShiwake1
        '
        Me.optKessanShiwake1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanShiwake1.Location = New System.Drawing.Point(216, 3)
        Me.optKessanShiwake1.Name = "optKessanShiwake1"
        Me.optKessanShiwake1.Size = New System.Drawing.Size(88, 24)
        Me.optKessanShiwake1.TabIndex = 2
        Me.optKessanShiwake1.Text = "含まない"
        '
        'optKessanShiwake0
        '
        Me.optKessanShiwake0.Checked = True
        Me.optKessanShiwake0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanShiwake0.Location = New System.Drawing.Point(132, 3)
        Me.optKessanShiwake0.Name = "optKessanShiwake0"
        Me.optKessanShiwake0.Size = New System.Drawing.Size(64, 24)
        Me.optKessanShiwake0.TabIndex = 1
        Me.optKessanShiwake0.TabStop = True
        Me.optKessanShiwake0.Text = "含む"
        '
        'uclKessanShiwake
        '
        Me.uclKessanShiwake.Location = New System.Drawing.Point(4, 3)
        Me.uclKessanShiwake.Name = "uclKessanShiwake"
        Me.uclKessanShiwake.Size = New System.Drawing.Size(125, 24)
        Me.uclKessanShiwake.TabIndex = 0
        Me.uclKessanShiwake.TabStop = False
        Me.uclKessanShiwake.Text = "決算仕訳"
        '
        'gpbSelectOutputType
        '
        Me.gpbSelectOutputType.Controls.Add(Me.optSelectOutputType2)
        Me.gpbSelectOutputType.Controls.Add(Me.optSelectOutputType1)
        Me.gpbSelectOutputType.Controls.Add(Me.optSelectOutputType0)
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbSelectOutputType.HeaderAppearance = Appearance5
        Me.gpbSelectOutputType.Location = New System.Drawing.Point(5, 346)
        Me.gpbSelectOutputType.Name = "gpbSelectOutputType"
        Me.gpbSelectOutputType.Size = New System.Drawing.Size(480, 56)
        Me.gpbSelectOutputType.TabIndex = 7
        Me.gpbSelectOutputType.Text = "出力するタイプは？"
        '
        'optSelectOutputType2
        '
        Me.optSelectOutputType2.Location = New System.Drawing.Point(240, 24)
        Me.optSelectOutputType2.Name = "optSelectOutputType2"
        Me.optSelectOutputType2.Size = New System.Drawing.Size(210, 24)
        Me.optSelectOutputType2.TabIndex = 2
        Me.optSelectOutputType2.Text = "借方発生・貸方発生・残高"
        '
        'optSelectOutputType1
        '
        Me.optSelectOutputType1.Location = New System.Drawing.Point(112, 24)
        Me.optSelectOutputType1.Name = "optSelectOutputType1"
        Me.optSelectOutputType1.Size = New System.Drawing.Size(103, 24)
        Me.optSelectOutputType1.TabIndex = 1
        Me.optSelectOutputType1.Text = "発生・残高"
        '
        'optSelectOutputType0
        '
        Me.optSelectOutputType0.Checked = True
        Me.optSelectOutputType0.Location = New System.Drawing.Point(16, 24)
        Me.optSelectOutputType0.Name = "optSelectOutputType0"
        Me.optSelectOutputType0.Size = New System.Drawing.Size(54, 24)
        Me.optSelectOutputType0.TabIndex = 0
        Me.optSelectOutputType0.TabStop = True
        Me.optSelectOutputType0.Text = "発生"
        '
        'gpbSelectKanjoHojo
        '
        Me.gpbSelectKanjoHojo.Controls.Add(Me.optSelectKanjoHojo1)
        Me.gpbSelectKanjoHojo.Controls.Add(Me.optSelectKanjoHojo0)
        Appearance8.ForeColor = System.Drawing.Color.Blue
        Me.gpbSelectKanjoHojo.HeaderAppearance = Appearance8
        Me.gpbSelectKanjoHojo.Location = New System.Drawing.Point(5, 408)
        Me.gpbSelectKanjoHojo.Name = "gpbSelectKanjoHojo"
        Me.gpbSelectKanjoHojo.Size = New System.Drawing.Size(226, 56)
        Me.gpbSelectKanjoHojo.TabIndex = 8
        Me.gpbSelectKanjoHojo.Text = "出力する科目は？"
        '
        'optSelectKanjoHojo1
        '
        Me.optSelectKanjoHojo1.Location = New System.Drawing.Point(112, 24)
        Me.optSelectKanjoHojo1.Name = "optSelectKanjoHojo1"
        Me.optSelectKanjoHojo1.Size = New System.Drawing.Size(90, 24)
        Me.optSelectKanjoHojo1.TabIndex = 1
        Me.optSelectKanjoHojo1.Text = "補助指定"
        '
        'optSelectKanjoHojo0
        '
        Me.optSelectKanjoHojo0.Checked = True
        Me.optSelectKanjoHojo0.Location = New System.Drawing.Point(16, 24)
        Me.optSelectKanjoHojo0.Name = "optSelectKanjoHojo0"
        Me.optSelectKanjoHojo0.Size = New System.Drawing.Size(90, 24)
        Me.optSelectKanjoHojo0.TabIndex = 0
        Me.optSelectKanjoHojo0.TabStop = True
        Me.optSelectKanjoHojo0.Text = "勘定指定"
        '
        'pnlKanjoShitei
        '
        Me.pnlKanjoShitei.Controls.Add(Me.gpbKanjoShiteiSelectPrintRange)
        Me.pnlKanjoShitei.Controls.Add(Me.gpbKanjoShiteiJogaiKamoku)
        Me.pnlKanjoShitei.Controls.Add(Me.gpbKanjoShiteiKamokuHanni)
        Me.pnlKanjoShitei.Location = New System.Drawing.Point(488, 176)
        Me.pnlKanjoShitei.Name = "pnlKanjoShitei"
        Me.pnlKanjoShitei.Size = New System.Drawing.Size(504, 379)
        Me.pnlKanjoShitei.TabIndex = 10
        '
        'gpbKanjoShiteiSelectPrintRange
        '
        Me.gpbKanjoShiteiSelectPrintRange.Controls.Add(Me.optKanjoShiteiSelectPrintRange2)
        Me.gpbKanjoShiteiSelectPrintRange.Controls.Add(Me.optKanjoShiteiSelectPrintRange1)
        Me.gpbKanjoShiteiSelectPrintRange.Controls.Add(Me.optKanjoShiteiSelectPrintRange0)
        Me.gpbKanjoShiteiSelectPrintRange.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance18.ForeColor = System.Drawing.Color.Blue
        Me.gpbKanjoShiteiSelectPrintRange.HeaderAppearance = Appearance18
        Me.gpbKanjoShiteiSelectPrintRange.Location = New System.Drawing.Point(0, 0)
        Me.gpbKanjoShiteiSelectPrintRange.Name = "gpbKanjoShiteiSelectPrintRange"
        Me.gpbKanjoShiteiSelectPrintRange.Size = New System.Drawing.Size(310, 56)
        Me.gpbKanjoShiteiSelectPrintRange.TabIndex = 0
        Me.gpbKanjoShiteiSelectPrintRange.Text = "出力する科目"
        '
        'optKanjoShiteiSelectPrintRange2
        '
        Me.optKanjoShiteiSelectPrintRange2.Location = New System.Drawing.Point(184, 24)
        Me.optKanjoShiteiSelectPrintRange2.Name = "optKanjoShiteiSelectPrintRange2"
        Me.optKanjoShiteiSelectPrintRange2.Size = New System.Drawing.Size(88, 24)
        Me.optKanjoShiteiSelectPrintRange2.TabIndex = 2
        Me.optKanjoShiteiSelectPrintRange2.Text = "科目指定"
        '
        'optKanjoShiteiSelectPrintRange1
        '
        Me.optKanjoShiteiSelectPrintRange1.Location = New System.Drawing.Point(88, 24)
        Me.optKanjoShiteiSelectPrintRange1.Name = "optKanjoShiteiSelectPrintRange1"
        Me.optKanjoShiteiSelectPrintRange1.Size = New System.Drawing.Size(88, 24)
        Me.optKanjoShiteiSelectPrintRange1.TabIndex = 1
        Me.optKanjoShiteiSelectPrintRange1.Text = "範囲指定"
        '
        'optKanjoShiteiSelectPrintRange0
        '
        Me.optKanjoShiteiSelectPrintRange0.Checked = True
        Me.optKanjoShiteiSelectPrintRange0.Location = New System.Drawing.Point(16, 24)
        Me.optKanjoShiteiSelectPrintRange0.Name = "optKanjoShiteiSelectPrintRange0"
        Me.optKanjoShiteiSelectPrintRange0.Size = New System.Drawing.Size(56, 24)
        Me.optKanjoShiteiSelectPrintRange0.TabIndex = 0
        Me.optKanjoShiteiSelectPrintRange0.TabStop = True
        Me.optKanjoShiteiSelectPrintRange0.Text = "全て"
        '
        'gpbKanjoShiteiJogaiKamoku
        '
        Me.gpbKanjoShiteiJogaiKamoku.Controls.Add(Me.linKanjoShiteiLine)
        Me.gpbKanjoShiteiJogaiKamoku.Controls.Add(Me.lblKanjoShiteiHyojiName)
        Me.gpbKanjoShiteiJogaiKamoku.Controls.Add(Me.lblKanjoShiteKamokuCode)
        Me.gpbKanjoShiteiJogaiKamoku.Controls.Add(Me.txtKanjoShiteiHyojiName1)
        Me.gpbKanjoShiteiJogaiKamoku.Controls.Add(Me.uclKanjoShiteiKamokuCode1)
        Me.gpbKanjoShiteiJogaiKamoku.Controls.Add(Me.txtKanjoShiteiHyojiName2)
        Me.gpbKanjoShiteiJogaiKamoku.Controls.Add(Me.uclKanjoShiteiKamokuCode2)
        Me.gpbKanjoShiteiJogaiKamoku.Controls.Add(Me.txtKanjoShiteiHyojiName3)
        Me.gpbKanjoShiteiJogaiKamoku.Controls.Add(Me.uclKanjoShiteiKamokuCode3)
        Me.gpbKanjoShiteiJogaiKamoku.Controls.Add(Me.txtKanjoShiteiHyojiName4)
        Me.gpbKanjoShiteiJogaiKamoku.Controls.Add(Me.uclKanjoShiteiKamokuCode4)
        Me.gpbKanjoShiteiJogaiKamoku.Controls.Add(Me.txtKanjoShiteiHyojiName5)
        Me.gpbKanjoShiteiJogaiKamoku.Controls.Add(Me.uclKanjoShiteiKamokuCode5)
        Me.gpbKanjoShiteiJogaiKamoku.Controls.Add(Me.txtKanjoShiteiHyojiName6)
        Me.gpbKanjoShiteiJogaiKamoku.Controls.Add(Me.uclKanjoShiteiKamokuCode6)
        Me.gpbKanjoShiteiJogaiKamoku.Controls.Add(Me.txtKanjoShiteiHyojiName7)
        Me.gpbKanjoShiteiJogaiKamoku.Controls.Add(Me.uclKanjoShiteiKamokuCode7)
        Me.gpbKanjoShiteiJogaiKamoku.Controls.Add(Me.txtKanjoShiteiHyojiName8)
        Me.gpbKanjoShiteiJogaiKamoku.Controls.Add(Me.uclKanjoShiteiKamokuCode8)
        Me.gpbKanjoShiteiJogaiKamoku.Controls.Add(Me.txtKanjoShiteiHyojiName9)
        Me.gpbKanjoShiteiJogaiKamoku.Controls.Add(Me.uclKanjoShiteiKamokuCode9)
        Me.gpbKanjoShiteiJogaiKamoku.Controls.Add(Me.txtKanjoShiteiHyojiName10)
        Me.gpbKanjoShiteiJogaiKamoku.Controls.Add(Me.uclKanjoShiteiKamokuCode10)
        Me.gpbKanjoShiteiJogaiKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance9.ForeColor = System.Drawing.Color.Blue
        Me.gpbKanjoShiteiJogaiKamoku.HeaderAppearance = Appearance9
        Me.gpbKanjoShiteiJogaiKamoku.Location = New System.Drawing.Point(199, 125)
        Me.gpbKanjoShiteiJogaiKamoku.Name = "gpbKanjoShiteiJogaiKamoku"
        Me.gpbKanjoShiteiJogaiKamoku.Size = New System.Drawing.Size(208, 248)
        Me.gpbKanjoShiteiJogaiKamoku.TabIndex = 2
        Me.gpbKanjoShiteiJogaiKamoku.Text = "除外科目"
        '
        'linKanjoShiteiLine
        '
        Me.linKanjoShiteiLine.LineColor = System.Drawing.SystemColors.ControlDark
        Me.linKanjoShiteiLine.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linKanjoShiteiLine.Location = New System.Drawing.Point(55, 25)
        Me.linKanjoShiteiLine.Name = "linKanjoShiteiLine"
        Me.linKanjoShiteiLine.Size = New System.Drawing.Size(1, 18)
        Me.linKanjoShiteiLine.TabIndex = 1
        Me.linKanjoShiteiLine.TabStop = False
        '
        'lblKanjoShiteiHyojiName
        '
        Appearance19.BackColor = System.Drawing.SystemColors.Control
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblKanjoShiteiHyojiName.Appearance = Appearance19
        Me.lblKanjoShiteiHyojiName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKanjoShiteiHyojiName.Location = New System.Drawing.Point(55, 24)
        Me.lblKanjoShiteiHyojiName.Name = "lblKanjoShiteiHyojiName"
        Me.lblKanjoShiteiHyojiName.Size = New System.Drawing.Size(136, 20)
        Me.lblKanjoShiteiHyojiName.TabIndex = 3
        Me.lblKanjoShiteiHyojiName.Text = "勘定科目名称"
        '
        'lblKanjoShiteKamokuCode
        '
        Appearance6.BackColor = System.Drawing.SystemColors.Control
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKanjoShiteKamokuCode.Appearance = Appearance6
        Me.lblKanjoShiteKamokuCode.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKanjoShiteKamokuCode.Location = New System.Drawing.Point(16, 24)
        Me.lblKanjoShiteKamokuCode.Name = "lblKanjoShiteKamokuCode"
        Me.lblKanjoShiteKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.lblKanjoShiteKamokuCode.TabIndex = 2
        Me.lblKanjoShiteKamokuCode.Text = "ｺｰﾄﾞ"
        '
        'txtKanjoShiteiHyojiName1
        '
        Me.txtKanjoShiteiHyojiName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKanjoShiteiHyojiName1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanjoShiteiHyojiName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanjoShiteiHyojiName1.Location = New System.Drawing.Point(55, 43)
        Me.txtKanjoShiteiHyojiName1.Name = "txtKanjoShiteiHyojiName1"
        Me.txtKanjoShiteiHyojiName1.ReadOnly = True
        Me.txtKanjoShiteiHyojiName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanjoShiteiHyojiName1.Size = New System.Drawing.Size(136, 20)
        Me.txtKanjoShiteiHyojiName1.TabIndex = 5
        Me.txtKanjoShiteiHyojiName1.TabStop = False
        Me.txtKanjoShiteiHyojiName1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKanjoShiteiKamokuCode1
        '
        Me.uclKanjoShiteiKamokuCode1.GuideData = Nothing
        Me.uclKanjoShiteiKamokuCode1.Location = New System.Drawing.Point(16, 43)
        Me.uclKanjoShiteiKamokuCode1.Modified = False
        Me.uclKanjoShiteiKamokuCode1.Name = "uclKanjoShiteiKamokuCode1"
        Me.uclKanjoShiteiKamokuCode1.Size = New System.Drawing.Size(40, 20)
        Me.uclKanjoShiteiKamokuCode1.TabIndex = 4
        '
        'txtKanjoShiteiHyojiName2
        '
        Me.txtKanjoShiteiHyojiName2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKanjoShiteiHyojiName2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanjoShiteiHyojiName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanjoShiteiHyojiName2.Location = New System.Drawing.Point(55, 62)
        Me.txtKanjoShiteiHyojiName2.Name = "txtKanjoShiteiHyojiName2"
        Me.txtKanjoShiteiHyojiName2.ReadOnly = True
        Me.txtKanjoShiteiHyojiName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanjoShiteiHyojiName2.Size = New System.Drawing.Size(136, 20)
        Me.txtKanjoShiteiHyojiName2.TabIndex = 7
        Me.txtKanjoShiteiHyojiName2.TabStop = False
        Me.txtKanjoShiteiHyojiName2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKanjoShiteiKamokuCode2
        '
        Me.uclKanjoShiteiKamokuCode2.Enabled = False
        Me.uclKanjoShiteiKamokuCode2.GuideData = Nothing
        Me.uclKanjoShiteiKamokuCode2.Location = New System.Drawing.Point(16, 62)
        Me.uclKanjoShiteiKamokuCode2.Modified = False
        Me.uclKanjoShiteiKamokuCode2.Name = "uclKanjoShiteiKamokuCode2"
        Me.uclKanjoShiteiKamokuCode2.Size = New System.Drawing.Size(40, 20)
        Me.uclKanjoShiteiKamokuCode2.TabIndex = 6
        '
        'txtKanjoShiteiHyojiName3
        '
        Me.txtKanjoShiteiHyojiName3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKanjoShiteiHyojiName3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanjoShiteiHyojiName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanjoShiteiHyojiName3.Location = New System.Drawing.Point(55, 81)
        Me.txtKanjoShiteiHyojiName3.Name = "txtKanjoShiteiHyojiName3"
        Me.txtKanjoShiteiHyojiName3.ReadOnly = True
        Me.txtKanjoShiteiHyojiName3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanjoShiteiHyojiName3.Size = New System.Drawing.Size(136, 20)
        Me.txtKanjoShiteiHyojiName3.TabIndex = 9
        Me.txtKanjoShiteiHyojiName3.TabStop = False
        Me.txtKanjoShiteiHyojiName3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKanjoShiteiKamokuCode3
        '
        Me.uclKanjoShiteiKamokuCode3.Enabled = False
        Me.uclKanjoShiteiKamokuCode3.GuideData = Nothing
        Me.uclKanjoShiteiKamokuCode3.Location = New System.Drawing.Point(16, 81)
        Me.uclKanjoShiteiKamokuCode3.Modified = False
        Me.uclKanjoShiteiKamokuCode3.Name = "uclKanjoShiteiKamokuCode3"
        Me.uclKanjoShiteiKamokuCode3.Size = New System.Drawing.Size(40, 20)
        Me.uclKanjoShiteiKamokuCode3.TabIndex = 8
        '
        'txtKanjoShiteiHyojiName4
        '
        Me.txtKanjoShiteiHyojiName4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKanjoShiteiHyojiName4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanjoShiteiHyojiName4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanjoShiteiHyojiName4.Location = New System.Drawing.Point(55, 100)
        Me.txtKanjoShiteiHyojiName4.Name = "txtKanjoShiteiHyojiName4"
        Me.txtKanjoShiteiHyojiName4.ReadOnly = True
        Me.txtKanjoShiteiHyojiName4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanjoShiteiHyojiName4.Size = New System.Drawing.Size(136, 20)
        Me.txtKanjoShiteiHyojiName4.TabIndex = 11
        Me.txtKanjoShiteiHyojiName4.TabStop = False
        Me.txtKanjoShiteiHyojiName4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKanjoShiteiKamokuCode4
        '
        Me.uclKanjoShiteiKamokuCode4.Enabled = False
        Me.uclKanjoShiteiKamokuCode4.GuideData = Nothing
        Me.uclKanjoShiteiKamokuCode4.Location = New System.Drawing.Point(16, 100)
        Me.uclKanjoShiteiKamokuCode4.Modified = False
        Me.uclKanjoShiteiKamokuCode4.Name = "uclKanjoShiteiKamokuCode4"
        Me.uclKanjoShiteiKamokuCode4.Size = New System.Drawing.Size(40, 20)
        Me.uclKanjoShiteiKamokuCode4.TabIndex = 10
        '
        'txtKanjoShiteiHyojiName5
        '
        Me.txtKanjoShiteiHyojiName5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKanjoShiteiHyojiName5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanjoShiteiHyojiName5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanjoShiteiHyojiName5.Location = New System.Drawing.Point(55, 119)
        Me.txtKanjoShiteiHyojiName5.Name = "txtKanjoShiteiHyojiName5"
        Me.txtKanjoShiteiHyojiName5.ReadOnly = True
        Me.txtKanjoShiteiHyojiName5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanjoShiteiHyojiName5.Size = New System.Drawing.Size(136, 20)
        Me.txtKanjoShiteiHyojiName5.TabIndex = 13
        Me.txtKanjoShiteiHyojiName5.TabStop = False
        Me.txtKanjoShiteiHyojiName5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKanjoShiteiKamokuCode5
        '
        Me.uclKanjoShiteiKamokuCode5.Enabled = False
        Me.uclKanjoShiteiKamokuCode5.GuideData = Nothing
        Me.uclKanjoShiteiKamokuCode5.Location = New System.Drawing.Point(16, 119)
        Me.uclKanjoShiteiKamokuCode5.Modified = False
        Me.uclKanjoShiteiKamokuCode5.Name = "uclKanjoShiteiKamokuCode5"
        Me.uclKanjoShiteiKamokuCode5.Size = New System.Drawing.Size(40, 20)
        Me.uclKanjoShiteiKamokuCode5.TabIndex = 12
        '
        'txtKanjoShiteiHyojiName6
        '
        Me.txtKanjoShiteiHyojiName6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKanjoShiteiHyojiName6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanjoShiteiHyojiName6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanjoShiteiHyojiName6.Location = New System.Drawing.Point(55, 138)
        Me.txtKanjoShiteiHyojiName6.Name = "txtKanjoShiteiHyojiName6"
        Me.txtKanjoShiteiHyojiName6.ReadOnly = True
        Me.txtKanjoShiteiHyojiName6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanjoShiteiHyojiName6.Size = New System.Drawing.Size(136, 20)
        Me.txtKanjoShiteiHyojiName6.TabIndex = 15
        Me.txtKanjoShiteiHyojiName6.TabStop = False
        Me.txtKanjoShiteiHyojiName6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKanjoShiteiKamokuCode6
        '
        Me.uclKanjoShiteiKamokuCode6.Enabled = False
        Me.uclKanjoShiteiKamokuCode6.GuideData = Nothing
        Me.uclKanjoShiteiKamokuCode6.Location = New System.Drawing.Point(16, 138)
        Me.uclKanjoShiteiKamokuCode6.Modified = False
        Me.uclKanjoShiteiKamokuCode6.Name = "uclKanjoShiteiKamokuCode6"
        Me.uclKanjoShiteiKamokuCode6.Size = New System.Drawing.Size(40, 20)
        Me.uclKanjoShiteiKamokuCode6.TabIndex = 14
        '
        'txtKanjoShiteiHyojiName7
        '
        Me.txtKanjoShiteiHyojiName7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKanjoShiteiHyojiName7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanjoShiteiHyojiName7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanjoShiteiHyojiName7.Location = New System.Drawing.Point(55, 157)
        Me.txtKanjoShiteiHyojiName7.Name = "txtKanjoShiteiHyojiName7"
        Me.txtKanjoShiteiHyojiName7.ReadOnly = True
        Me.txtKanjoShiteiHyojiName7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanjoShiteiHyojiName7.Size = New System.Drawing.Size(136, 20)
        Me.txtKanjoShiteiHyojiName7.TabIndex = 17
        Me.txtKanjoShiteiHyojiName7.TabStop = False
        Me.txtKanjoShiteiHyojiName7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKanjoShiteiKamokuCode7
        '
        Me.uclKanjoShiteiKamokuCode7.Enabled = False
        Me.uclKanjoShiteiKamokuCode7.GuideData = Nothing
        Me.uclKanjoShiteiKamokuCode7.Location = New System.Drawing.Point(16, 157)
        Me.uclKanjoShiteiKamokuCode7.Modified = False
        Me.uclKanjoShiteiKamokuCode7.Name = "uclKanjoShiteiKamokuCode7"
        Me.uclKanjoShiteiKamokuCode7.Size = New System.Drawing.Size(40, 20)
        Me.uclKanjoShiteiKamokuCode7.TabIndex = 16
        '
        'txtKanjoShiteiHyojiName8
        '
        Me.txtKanjoShiteiHyojiName8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKanjoShiteiHyojiName8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanjoShiteiHyojiName8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanjoShiteiHyojiName8.Location = New System.Drawing.Point(55, 176)
        Me.txtKanjoShiteiHyojiName8.Name = "txtKanjoShiteiHyojiName8"
        Me.txtKanjoShiteiHyojiName8.ReadOnly = True
        Me.txtKanjoShiteiHyojiName8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanjoShiteiHyojiName8.Size = New System.Drawing.Size(136, 20)
        Me.txtKanjoShiteiHyojiName8.TabIndex = 19
        Me.txtKanjoShiteiHyojiName8.TabStop = False
        Me.txtKanjoShiteiHyojiName8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKanjoShiteiKamokuCode8
        '
        Me.uclKanjoShiteiKamokuCode8.Enabled = False
        Me.uclKanjoShiteiKamokuCode8.GuideData = Nothing
        Me.uclKanjoShiteiKamokuCode8.Location = New System.Drawing.Point(16, 176)
        Me.uclKanjoShiteiKamokuCode8.Modified = False
        Me.uclKanjoShiteiKamokuCode8.Name = "uclKanjoShiteiKamokuCode8"
        Me.uclKanjoShiteiKamokuCode8.Size = New System.Drawing.Size(40, 20)
        Me.uclKanjoShiteiKamokuCode8.TabIndex = 18
        '
        'txtKanjoShiteiHyojiName9
        '
        Me.txtKanjoShiteiHyojiName9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKanjoShiteiHyojiName9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanjoShiteiHyojiName9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanjoShiteiHyojiName9.Location = New System.Drawing.Point(55, 195)
        Me.txtKanjoShiteiHyojiName9.Name = "txtKanjoShiteiHyojiName9"
        Me.txtKanjoShiteiHyojiName9.ReadOnly = True
        Me.txtKanjoShiteiHyojiName9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanjoShiteiHyojiName9.Size = New System.Drawing.Size(136, 20)
        Me.txtKanjoShiteiHyojiName9.TabIndex = 21
        Me.txtKanjoShiteiHyojiName9.TabStop = False
        Me.txtKanjoShiteiHyojiName9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKanjoShiteiKamokuCode9
        '
        Me.uclKanjoShiteiKamokuCode9.Enabled = False
        Me.uclKanjoShiteiKamokuCode9.GuideData = Nothing
        Me.uclKanjoShiteiKamokuCode9.Location = New System.Drawing.Point(16, 195)
        Me.uclKanjoShiteiKamokuCode9.Modified = False
        Me.uclKanjoShiteiKamokuCode9.Name = "uclKanjoShiteiKamokuCode9"
        Me.uclKanjoShiteiKamokuCode9.Size = New System.Drawing.Size(40, 20)
        Me.uclKanjoShiteiKamokuCode9.TabIndex = 20
        '
        'txtKanjoShiteiHyojiName10
        '
        Me.txtKanjoShiteiHyojiName10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKanjoShiteiHyojiName10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanjoShiteiHyojiName10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanjoShiteiHyojiName10.Location = New System.Drawing.Point(55, 214)
        Me.txtKanjoShiteiHyojiName10.Name = "txtKanjoShiteiHyojiName10"
        Me.txtKanjoShiteiHyojiName10.ReadOnly = True
        Me.txtKanjoShiteiHyojiName10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanjoShiteiHyojiName10.Size = New System.Drawing.Size(136, 20)
        Me.txtKanjoShiteiHyojiName10.TabIndex = 0
        Me.txtKanjoShiteiHyojiName10.TabStop = False
        Me.txtKanjoShiteiHyojiName10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKanjoShiteiKamokuCode10
        '
        Me.uclKanjoShiteiKamokuCode10.Enabled = False
        Me.uclKanjoShiteiKamokuCode10.GuideData = Nothing
        Me.uclKanjoShiteiKamokuCode10.Location = New System.Drawing.Point(16, 214)
        Me.uclKanjoShiteiKamokuCode10.Modified = False
        Me.uclKanjoShiteiKamokuCode10.Name = "uclKanjoShiteiKamokuCode10"
        Me.uclKanjoShiteiKamokuCode10.Size = New System.Drawing.Size(40, 20)
        Me.uclKanjoShiteiKamokuCode10.TabIndex = 22
        '
        'gpbKanjoShiteiKamokuHanni
        '
        Me.gpbKanjoShiteiKamokuHanni.Controls.Add(Me.txtKanjoShiteiToKamokuName)
        Me.gpbKanjoShiteiKamokuHanni.Controls.Add(Me.uclKanjoShiteiToKamokuCode)
        Me.gpbKanjoShiteiKamokuHanni.Controls.Add(Me.lblKanjoShiteiFromTo)
        Me.gpbKanjoShiteiKamokuHanni.Controls.Add(Me.txtKanjoShiteiFromKamokuName)
        Me.gpbKanjoShiteiKamokuHanni.Controls.Add(Me.uclKanjoShiteiFromKamokuCode)
        Me.gpbKanjoShiteiKamokuHanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance10.ForeColor = System.Drawing.Color.Blue
        Me.gpbKanjoShiteiKamokuHanni.HeaderAppearance = Appearance10
        Me.gpbKanjoShiteiKamokuHanni.Location = New System.Drawing.Point(0, 61)
        Me.gpbKanjoShiteiKamokuHanni.Name = "gpbKanjoShiteiKamokuHanni"
        Me.gpbKanjoShiteiKamokuHanni.Size = New System.Drawing.Size(407, 56)
        Me.gpbKanjoShiteiKamokuHanni.TabIndex = 1
        Me.gpbKanjoShiteiKamokuHanni.Text = "科目範囲"
        '
        'txtKanjoShiteiToKamokuName
        '
        Me.txtKanjoShiteiToKamokuName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKanjoShiteiToKamokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanjoShiteiToKamokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanjoShiteiToKamokuName.Location = New System.Drawing.Point(255, 24)
        Me.txtKanjoShiteiToKamokuName.Name = "txtKanjoShiteiToKamokuName"
        Me.txtKanjoShiteiToKamokuName.ReadOnly = True
        Me.txtKanjoShiteiToKamokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanjoShiteiToKamokuName.Size = New System.Drawing.Size(136, 20)
        Me.txtKanjoShiteiToKamokuName.TabIndex = 4
        Me.txtKanjoShiteiToKamokuName.TabStop = False
        Me.txtKanjoShiteiToKamokuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKanjoShiteiToKamokuCode
        '
        Me.uclKanjoShiteiToKamokuCode.GuideData = Nothing
        Me.uclKanjoShiteiToKamokuCode.Location = New System.Drawing.Point(216, 24)
        Me.uclKanjoShiteiToKamokuCode.Modified = False
        Me.uclKanjoShiteiToKamokuCode.Name = "uclKanjoShiteiToKamokuCode"
        Me.uclKanjoShiteiToKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.uclKanjoShiteiToKamokuCode.TabIndex = 3
        '
        'lblKanjoShiteiFromTo
        '
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblKanjoShiteiFromTo.Appearance = Appearance20
        Me.lblKanjoShiteiFromTo.Location = New System.Drawing.Point(194, 24)
        Me.lblKanjoShiteiFromTo.Name = "lblKanjoShiteiFromTo"
        Me.lblKanjoShiteiFromTo.Size = New System.Drawing.Size(24, 20)
        Me.lblKanjoShiteiFromTo.TabIndex = 2
        Me.lblKanjoShiteiFromTo.Text = "～"
        '
        'txtKanjoShiteiFromKamokuName
        '
        Me.txtKanjoShiteiFromKamokuName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKanjoShiteiFromKamokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanjoShiteiFromKamokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanjoShiteiFromKamokuName.Location = New System.Drawing.Point(55, 24)
        Me.txtKanjoShiteiFromKamokuName.Name = "txtKanjoShiteiFromKamokuName"
        Me.txtKanjoShiteiFromKamokuName.ReadOnly = True
        Me.txtKanjoShiteiFromKamokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanjoShiteiFromKamokuName.Size = New System.Drawing.Size(136, 20)
        Me.txtKanjoShiteiFromKamokuName.TabIndex = 1
        Me.txtKanjoShiteiFromKamokuName.TabStop = False
        Me.txtKanjoShiteiFromKamokuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKanjoShiteiFromKamokuCode
        '
        Me.uclKanjoShiteiFromKamokuCode.GuideData = Nothing
        Me.uclKanjoShiteiFromKamokuCode.Location = New System.Drawing.Point(16, 24)
        Me.uclKanjoShiteiFromKamokuCode.Modified = False
        Me.uclKanjoShiteiFromKamokuCode.Name = "uclKanjoShiteiFromKamokuCode"
        Me.uclKanjoShiteiFromKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.uclKanjoShiteiFromKamokuCode.TabIndex = 0
        '
        'pnlHojoShitei
        '
        Me.pnlHojoShitei.Controls.Add(Me.gpbHojoShiteiSelectPrintRange)
        Me.pnlHojoShitei.Controls.Add(Me.gpbHojoShiteiHojoHanni)
        Me.pnlHojoShitei.Controls.Add(Me.gpbHojoShiteiJogaiKamoku)
        Me.pnlHojoShitei.Location = New System.Drawing.Point(488, 176)
        Me.pnlHojoShitei.Name = "pnlHojoShitei"
        Me.pnlHojoShitei.Size = New System.Drawing.Size(514, 379)
        Me.pnlHojoShitei.TabIndex = 10
        '
        'gpbHojoShiteiSelectPrintRange
        '
        Me.gpbHojoShiteiSelectPrintRange.Controls.Add(Me.optHojoShiteiSelectPrintRange2)
        Me.gpbHojoShiteiSelectPrintRange.Controls.Add(Me.optHojoShiteiSelectPrintRange1)
        Me.gpbHojoShiteiSelectPrintRange.Controls.Add(Me.optHojoShiteiSelectPrintRange0)
        Me.gpbHojoShiteiSelectPrintRange.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance21.ForeColor = System.Drawing.Color.Blue
        Me.gpbHojoShiteiSelectPrintRange.HeaderAppearance = Appearance21
        Me.gpbHojoShiteiSelectPrintRange.Location = New System.Drawing.Point(0, 0)
        Me.gpbHojoShiteiSelectPrintRange.Name = "gpbHojoShiteiSelectPrintRange"
        Me.gpbHojoShiteiSelectPrintRange.Size = New System.Drawing.Size(310, 56)
        Me.gpbHojoShiteiSelectPrintRange.TabIndex = 0
        Me.gpbHojoShiteiSelectPrintRange.Text = "出力する補助科目"
        '
        'optHojoShiteiSelectPrintRange2
        '
        Me.optHojoShiteiSelectPrintRange2.Location = New System.Drawing.Point(184, 24)
        Me.optHojoShiteiSelectPrintRange2.Name = "optHojoShiteiSelectPrintRange2"
        Me.optHojoShiteiSelectPrintRange2.Size = New System.Drawing.Size(116, 24)
        Me.optHojoShiteiSelectPrintRange2.TabIndex = 2
        Me.optHojoShiteiSelectPrintRange2.Text = "補助科目指定"
        '
        'optHojoShiteiSelectPrintRange1
        '
        Me.optHojoShiteiSelectPrintRange1.Location = New System.Drawing.Point(88, 24)
        Me.optHojoShiteiSelectPrintRange1.Name = "optHojoShiteiSelectPrintRange1"
        Me.optHojoShiteiSelectPrintRange1.Size = New System.Drawing.Size(88, 24)
        Me.optHojoShiteiSelectPrintRange1.TabIndex = 1
        Me.optHojoShiteiSelectPrintRange1.Text = "範囲指定"
        '
        'optHojoShiteiSelectPrintRange0
        '
        Me.optHojoShiteiSelectPrintRange0.Checked = True
        Me.optHojoShiteiSelectPrintRange0.Location = New System.Drawing.Point(16, 24)
        Me.optHojoShiteiSelectPrintRange0.Name = "optHojoShiteiSelectPrintRange0"
        Me.optHojoShiteiSelectPrintRange0.Size = New System.Drawing.Size(56, 24)
        Me.optHojoShiteiSelectPrintRange0.TabIndex = 0
        Me.optHojoShiteiSelectPrintRange0.TabStop = True
        Me.optHojoShiteiSelectPrintRange0.Text = "全て"
        '
        'gpbHojoShiteiHojoHanni
        '
        Me.gpbHojoShiteiHojoHanni.Controls.Add(Me.txtHojoShiteiToHojoName)
        Me.gpbHojoShiteiHojoHanni.Controls.Add(Me.uclHojoShiteiToHojoCode)
        Me.gpbHojoShiteiHojoHanni.Controls.Add(Me.txtHojoShiteiFromHojoName)
        Me.gpbHojoShiteiHojoHanni.Controls.Add(Me.lblHojoShiteiFromTo)
        Me.gpbHojoShiteiHojoHanni.Controls.Add(Me.uclHojoShiteiFromHojoCode)
        Me.gpbHojoShiteiHojoHanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance17.ForeColor = System.Drawing.Color.Blue
        Me.gpbHojoShiteiHojoHanni.HeaderAppearance = Appearance17
        Me.gpbHojoShiteiHojoHanni.Location = New System.Drawing.Point(0, 61)
        Me.gpbHojoShiteiHojoHanni.Name = "gpbHojoShiteiHojoHanni"
        Me.gpbHojoShiteiHojoHanni.Size = New System.Drawing.Size(408, 56)
        Me.gpbHojoShiteiHojoHanni.TabIndex = 1
        Me.gpbHojoShiteiHojoHanni.Text = "補助科目範囲"
        '
        'txtHojoShiteiToHojoName
        '
        Me.txtHojoShiteiToHojoName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojoShiteiToHojoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoShiteiToHojoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoShiteiToHojoName.Location = New System.Drawing.Point(255, 24)
        Me.txtHojoShiteiToHojoName.Name = "txtHojoShiteiToHojoName"
        Me.txtHojoShiteiToHojoName.ReadOnly = True
        Me.txtHojoShiteiToHojoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoShiteiToHojoName.Size = New System.Drawing.Size(136, 20)
        Me.txtHojoShiteiToHojoName.TabIndex = 3
        Me.txtHojoShiteiToHojoName.TabStop = False
        Me.txtHojoShiteiToHojoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclHojoShiteiToHojoCode
        '
        Me.uclHojoShiteiToHojoCode.GuideData = Nothing
        Me.uclHojoShiteiToHojoCode.IsObeyUseSpaceHojo = True
        Me.uclHojoShiteiToHojoCode.KamokuNaibuID = 0
        Me.uclHojoShiteiToHojoCode.Location = New System.Drawing.Point(216, 24)
        Me.uclHojoShiteiToHojoCode.Modified = False
        Me.uclHojoShiteiToHojoCode.Name = "uclHojoShiteiToHojoCode"
        Me.uclHojoShiteiToHojoCode.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoShiteiToHojoCode.TabIndex = 2
        '
        'txtHojoShiteiFromHojoName
        '
        Me.txtHojoShiteiFromHojoName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojoShiteiFromHojoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoShiteiFromHojoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoShiteiFromHojoName.Location = New System.Drawing.Point(55, 24)
        Me.txtHojoShiteiFromHojoName.Name = "txtHojoShiteiFromHojoName"
        Me.txtHojoShiteiFromHojoName.ReadOnly = True
        Me.txtHojoShiteiFromHojoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoShiteiFromHojoName.Size = New System.Drawing.Size(136, 20)
        Me.txtHojoShiteiFromHojoName.TabIndex = 1
        Me.txtHojoShiteiFromHojoName.TabStop = False
        Me.txtHojoShiteiFromHojoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblHojoShiteiFromTo
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblHojoShiteiFromTo.Appearance = Appearance2
        Me.lblHojoShiteiFromTo.Location = New System.Drawing.Point(194, 24)
        Me.lblHojoShiteiFromTo.Name = "lblHojoShiteiFromTo"
        Me.lblHojoShiteiFromTo.Size = New System.Drawing.Size(24, 20)
        Me.lblHojoShiteiFromTo.TabIndex = 4
        Me.lblHojoShiteiFromTo.Text = "～"
        '
        'uclHojoShiteiFromHojoCode
        '
        Me.uclHojoShiteiFromHojoCode.GuideData = Nothing
        Me.uclHojoShiteiFromHojoCode.IsObeyUseSpaceHojo = True
        Me.uclHojoShiteiFromHojoCode.KamokuNaibuID = 0
        Me.uclHojoShiteiFromHojoCode.Location = New System.Drawing.Point(16, 24)
        Me.uclHojoShiteiFromHojoCode.Modified = False
        Me.uclHojoShiteiFromHojoCode.Name = "uclHojoShiteiFromHojoCode"
        Me.uclHojoShiteiFromHojoCode.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoShiteiFromHojoCode.TabIndex = 0
        '
        'gpbHojoShiteiJogaiKamoku
        '
        Me.gpbHojoShiteiJogaiKamoku.Controls.Add(Me.lblHojoShiteiLine)
        Me.gpbHojoShiteiJogaiKamoku.Controls.Add(Me.lblHojoShiteiHyojiName)
        Me.gpbHojoShiteiJogaiKamoku.Controls.Add(Me.lblHojoShiteiHojoCode)
        Me.gpbHojoShiteiJogaiKamoku.Controls.Add(Me.txtHojoShiteiHyojiName10)
        Me.gpbHojoShiteiJogaiKamoku.Controls.Add(Me.txtHojoShiteiHyojiName9)
        Me.gpbHojoShiteiJogaiKamoku.Controls.Add(Me.txtHojoShiteiHyojiName8)
        Me.gpbHojoShiteiJogaiKamoku.Controls.Add(Me.txtHojoShiteiHyojiName7)
        Me.gpbHojoShiteiJogaiKamoku.Controls.Add(Me.txtHojoShiteiHyojiName6)
        Me.gpbHojoShiteiJogaiKamoku.Controls.Add(Me.txtHojoShiteiHyojiName5)
        Me.gpbHojoShiteiJogaiKamoku.Controls.Add(Me.txtHojoShiteiHyojiName4)
        Me.gpbHojoShiteiJogaiKamoku.Controls.Add(Me.txtHojoShiteiHyojiName3)
        Me.gpbHojoShiteiJogaiKamoku.Controls.Add(Me.txtHojoShiteiHyojiName2)
        Me.gpbHojoShiteiJogaiKamoku.Controls.Add(Me.txtHojoShiteiHyojiName1)
        Me.gpbHojoShiteiJogaiKamoku.Controls.Add(Me.uclHojoShiteiKamokuCode1)
        Me.gpbHojoShiteiJogaiKamoku.Controls.Add(Me.uclHojoShiteiKamokuCode2)
        Me.gpbHojoShiteiJogaiKamoku.Controls.Add(Me.uclHojoShiteiKamokuCode3)
        Me.gpbHojoShiteiJogaiKamoku.Controls.Add(Me.uclHojoShiteiKamokuCode4)
        Me.gpbHojoShiteiJogaiKamoku.Controls.Add(Me.uclHojoShiteiKamokuCode5)
        Me.gpbHojoShiteiJogaiKamoku.Controls.Add(Me.uclHojoShiteiKamokuCode6)
        Me.gpbHojoShiteiJogaiKamoku.Controls.Add(Me.uclHojoShiteiKamokuCode7)
        Me.gpbHojoShiteiJogaiKamoku.Controls.Add(Me.uclHojoShiteiKamokuCode8)
        Me.gpbHojoShiteiJogaiKamoku.Controls.Add(Me.uclHojoShiteiKamokuCode9)
        Me.gpbHojoShiteiJogaiKamoku.Controls.Add(Me.uclHojoShiteiKamokuCode10)
        Me.gpbHojoShiteiJogaiKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance14.ForeColor = System.Drawing.Color.Blue
        Me.gpbHojoShiteiJogaiKamoku.HeaderAppearance = Appearance14
        Me.gpbHojoShiteiJogaiKamoku.Location = New System.Drawing.Point(199, 125)
        Me.gpbHojoShiteiJogaiKamoku.Name = "gpbHojoShiteiJogaiKamoku"
        Me.gpbHojoShiteiJogaiKamoku.Size = New System.Drawing.Size(208, 248)
        Me.gpbHojoShiteiJogaiKamoku.TabIndex = 2
        Me.gpbHojoShiteiJogaiKamoku.Text = "除外補助"
        '
        'lblHojoShiteiLine
        '
        Me.lblHojoShiteiLine.LineColor = System.Drawing.SystemColors.ControlDark
        Me.lblHojoShiteiLine.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.lblHojoShiteiLine.Location = New System.Drawing.Point(55, 25)
        Me.lblHojoShiteiLine.Name = "lblHojoShiteiLine"
        Me.lblHojoShiteiLine.Size = New System.Drawing.Size(1, 18)
        Me.lblHojoShiteiLine.TabIndex = 0
        Me.lblHojoShiteiLine.TabStop = False
        '
        'lblHojoShiteiHyojiName
        '
        Appearance3.BackColor = System.Drawing.SystemColors.Control
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblHojoShiteiHyojiName.Appearance = Appearance3
        Me.lblHojoShiteiHyojiName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHojoShiteiHyojiName.Location = New System.Drawing.Point(55, 24)
        Me.lblHojoShiteiHyojiName.Name = "lblHojoShiteiHyojiName"
        Me.lblHojoShiteiHyojiName.Size = New System.Drawing.Size(136, 20)
        Me.lblHojoShiteiHyojiName.TabIndex = 1
        Me.lblHojoShiteiHyojiName.Text = "補助科目名称"
        '
        'lblHojoShiteiHojoCode
        '
        Appearance15.BackColor = System.Drawing.SystemColors.Control
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblHojoShiteiHojoCode.Appearance = Appearance15
        Me.lblHojoShiteiHojoCode.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHojoShiteiHojoCode.Location = New System.Drawing.Point(16, 24)
        Me.lblHojoShiteiHojoCode.Name = "lblHojoShiteiHojoCode"
        Me.lblHojoShiteiHojoCode.Size = New System.Drawing.Size(40, 20)
        Me.lblHojoShiteiHojoCode.TabIndex = 0
        Me.lblHojoShiteiHojoCode.Text = "ｺｰﾄﾞ"
        '
        'txtHojoShiteiHyojiName10
        '
        Me.txtHojoShiteiHyojiName10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojoShiteiHyojiName10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoShiteiHyojiName10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoShiteiHyojiName10.Location = New System.Drawing.Point(55, 214)
        Me.txtHojoShiteiHyojiName10.Name = "txtHojoShiteiHyojiName10"
        Me.txtHojoShiteiHyojiName10.ReadOnly = True
        Me.txtHojoShiteiHyojiName10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoShiteiHyojiName10.Size = New System.Drawing.Size(136, 20)
        Me.txtHojoShiteiHyojiName10.TabIndex = 20
        Me.txtHojoShiteiHyojiName10.TabStop = False
        Me.txtHojoShiteiHyojiName10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHojoShiteiHyojiName9
        '
        Me.txtHojoShiteiHyojiName9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojoShiteiHyojiName9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoShiteiHyojiName9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoShiteiHyojiName9.Location = New System.Drawing.Point(55, 195)
        Me.txtHojoShiteiHyojiName9.Name = "txtHojoShiteiHyojiName9"
        Me.txtHojoShiteiHyojiName9.ReadOnly = True
        Me.txtHojoShiteiHyojiName9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoShiteiHyojiName9.Size = New System.Drawing.Size(136, 20)
        Me.txtHojoShiteiHyojiName9.TabIndex = 18
        Me.txtHojoShiteiHyojiName9.TabStop = False
        Me.txtHojoShiteiHyojiName9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHojoShiteiHyojiName8
        '
        Me.txtHojoShiteiHyojiName8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojoShiteiHyojiName8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoShiteiHyojiName8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoShiteiHyojiName8.Location = New System.Drawing.Point(55, 176)
        Me.txtHojoShiteiHyojiName8.Name = "txtHojoShiteiHyojiName8"
        Me.txtHojoShiteiHyojiName8.ReadOnly = True
        Me.txtHojoShiteiHyojiName8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoShiteiHyojiName8.Size = New System.Drawing.Size(136, 20)
        Me.txtHojoShiteiHyojiName8.TabIndex = 16
        Me.txtHojoShiteiHyojiName8.TabStop = False
        Me.txtHojoShiteiHyojiName8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHojoShiteiHyojiName7
        '
        Me.txtHojoShiteiHyojiName7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojoShiteiHyojiName7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoShiteiHyojiName7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoShiteiHyojiName7.Location = New System.Drawing.Point(55, 157)
        Me.txtHojoShiteiHyojiName7.Name = "txtHojoShiteiHyojiName7"
        Me.txtHojoShiteiHyojiName7.ReadOnly = True
        Me.txtHojoShiteiHyojiName7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoShiteiHyojiName7.Size = New System.Drawing.Size(136, 20)
        Me.txtHojoShiteiHyojiName7.TabIndex = 14
        Me.txtHojoShiteiHyojiName7.TabStop = False
        Me.txtHojoShiteiHyojiName7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHojoShiteiHyojiName6
        '
        Me.txtHojoShiteiHyojiName6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojoShiteiHyojiName6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoShiteiHyojiName6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoShiteiHyojiName6.Location = New System.Drawing.Point(55, 138)
        Me.txtHojoShiteiHyojiName6.Name = "txtHojoShiteiHyojiName6"
        Me.txtHojoShiteiHyojiName6.ReadOnly = True
        Me.txtHojoShiteiHyojiName6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoShiteiHyojiName6.Size = New System.Drawing.Size(136, 20)
        Me.txtHojoShiteiHyojiName6.TabIndex = 12
        Me.txtHojoShiteiHyojiName6.TabStop = False
        Me.txtHojoShiteiHyojiName6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHojoShiteiHyojiName5
        '
        Me.txtHojoShiteiHyojiName5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojoShiteiHyojiName5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoShiteiHyojiName5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoShiteiHyojiName5.Location = New System.Drawing.Point(55, 119)
        Me.txtHojoShiteiHyojiName5.Name = "txtHojoShiteiHyojiName5"
        Me.txtHojoShiteiHyojiName5.ReadOnly = True
        Me.txtHojoShiteiHyojiName5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoShiteiHyojiName5.Size = New System.Drawing.Size(136, 20)
        Me.txtHojoShiteiHyojiName5.TabIndex = 10
        Me.txtHojoShiteiHyojiName5.TabStop = False
        Me.txtHojoShiteiHyojiName5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHojoShiteiHyojiName4
        '
        Me.txtHojoShiteiHyojiName4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojoShiteiHyojiName4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoShiteiHyojiName4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoShiteiHyojiName4.Location = New System.Drawing.Point(55, 100)
        Me.txtHojoShiteiHyojiName4.Name = "txtHojoShiteiHyojiName4"
        Me.txtHojoShiteiHyojiName4.ReadOnly = True
        Me.txtHojoShiteiHyojiName4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoShiteiHyojiName4.Size = New System.Drawing.Size(136, 20)
        Me.txtHojoShiteiHyojiName4.TabIndex = 8
        Me.txtHojoShiteiHyojiName4.TabStop = False
        Me.txtHojoShiteiHyojiName4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHojoShiteiHyojiName3
        '
        Me.txtHojoShiteiHyojiName3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojoShiteiHyojiName3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoShiteiHyojiName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoShiteiHyojiName3.Location = New System.Drawing.Point(55, 81)
        Me.txtHojoShiteiHyojiName3.Name = "txtHojoShiteiHyojiName3"
        Me.txtHojoShiteiHyojiName3.ReadOnly = True
        Me.txtHojoShiteiHyojiName3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoShiteiHyojiName3.Size = New System.Drawing.Size(136, 20)
        Me.txtHojoShiteiHyojiName3.TabIndex = 6
        Me.txtHojoShiteiHyojiName3.TabStop = False
        Me.txtHojoShiteiHyojiName3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHojoShiteiHyojiName2
        '
        Me.txtHojoShiteiHyojiName2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojoShiteiHyojiName2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoShiteiHyojiName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoShiteiHyojiName2.Location = New System.Drawing.Point(55, 62)
        Me.txtHojoShiteiHyojiName2.Name = "txtHojoShiteiHyojiName2"
        Me.txtHojoShiteiHyojiName2.ReadOnly = True
        Me.txtHojoShiteiHyojiName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoShiteiHyojiName2.Size = New System.Drawing.Size(136, 20)
        Me.txtHojoShiteiHyojiName2.TabIndex = 4
        Me.txtHojoShiteiHyojiName2.TabStop = False
        Me.txtHojoShiteiHyojiName2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHojoShiteiHyojiName1
        '
        Me.txtHojoShiteiHyojiName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojoShiteiHyojiName1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoShiteiHyojiName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoShiteiHyojiName1.Location = New System.Drawing.Point(55, 43)
        Me.txtHojoShiteiHyojiName1.Name = "txtHojoShiteiHyojiName1"
        Me.txtHojoShiteiHyojiName1.ReadOnly = True
        Me.txtHojoShiteiHyojiName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoShiteiHyojiName1.Size = New System.Drawing.Size(136, 20)
        Me.txtHojoShiteiHyojiName1.TabIndex = 2
        Me.txtHojoShiteiHyojiName1.TabStop = False
        Me.txtHojoShiteiHyojiName1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclHojoShiteiKamokuCode1
        '
        Me.uclHojoShiteiKamokuCode1.GuideData = Nothing
        Me.uclHojoShiteiKamokuCode1.IsObeyUseSpaceHojo = True
        Me.uclHojoShiteiKamokuCode1.KamokuNaibuID = 0
        Me.uclHojoShiteiKamokuCode1.Location = New System.Drawing.Point(16, 43)
        Me.uclHojoShiteiKamokuCode1.Modified = False
        Me.uclHojoShiteiKamokuCode1.Name = "uclHojoShiteiKamokuCode1"
        Me.uclHojoShiteiKamokuCode1.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoShiteiKamokuCode1.TabIndex = 1
        '
        'uclHojoShiteiKamokuCode2
        '
        Me.uclHojoShiteiKamokuCode2.Enabled = False
        Me.uclHojoShiteiKamokuCode2.GuideData = Nothing
        Me.uclHojoShiteiKamokuCode2.IsObeyUseSpaceHojo = True
        Me.uclHojoShiteiKamokuCode2.KamokuNaibuID = 0
        Me.uclHojoShiteiKamokuCode2.Location = New System.Drawing.Point(16, 62)
        Me.uclHojoShiteiKamokuCode2.Modified = False
        Me.uclHojoShiteiKamokuCode2.Name = "uclHojoShiteiKamokuCode2"
        Me.uclHojoShiteiKamokuCode2.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoShiteiKamokuCode2.TabIndex = 3
        '
        'uclHojoShiteiKamokuCode3
        '
        Me.uclHojoShiteiKamokuCode3.Enabled = False
        Me.uclHojoShiteiKamokuCode3.GuideData = Nothing
        Me.uclHojoShiteiKamokuCode3.IsObeyUseSpaceHojo = True
        Me.uclHojoShiteiKamokuCode3.KamokuNaibuID = 0
        Me.uclHojoShiteiKamokuCode3.Location = New System.Drawing.Point(16, 81)
        Me.uclHojoShiteiKamokuCode3.Modified = False
        Me.uclHojoShiteiKamokuCode3.Name = "uclHojoShiteiKamokuCode3"
        Me.uclHojoShiteiKamokuCode3.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoShiteiKamokuCode3.TabIndex = 5
        '
        'uclHojoShiteiKamokuCode4
        '
        Me.uclHojoShiteiKamokuCode4.Enabled = False
        Me.uclHojoShiteiKamokuCode4.GuideData = Nothing
        Me.uclHojoShiteiKamokuCode4.IsObeyUseSpaceHojo = True
        Me.uclHojoShiteiKamokuCode4.KamokuNaibuID = 0
        Me.uclHojoShiteiKamokuCode4.Location = New System.Drawing.Point(16, 100)
        Me.uclHojoShiteiKamokuCode4.Modified = False
        Me.uclHojoShiteiKamokuCode4.Name = "uclHojoShiteiKamokuCode4"
        Me.uclHojoShiteiKamokuCode4.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoShiteiKamokuCode4.TabIndex = 7
        '
        'uclHojoShiteiKamokuCode5
        '
        Me.uclHojoShiteiKamokuCode5.Enabled = False
        Me.uclHojoShiteiKamokuCode5.GuideData = Nothing
        Me.uclHojoShiteiKamokuCode5.IsObeyUseSpaceHojo = True
        Me.uclHojoShiteiKamokuCode5.KamokuNaibuID = 0
        Me.uclHojoShiteiKamokuCode5.Location = New System.Drawing.Point(16, 119)
        Me.uclHojoShiteiKamokuCode5.Modified = False
        Me.uclHojoShiteiKamokuCode5.Name = "uclHojoShiteiKamokuCode5"
        Me.uclHojoShiteiKamokuCode5.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoShiteiKamokuCode5.TabIndex = 9
        '
        'uclHojoShiteiKamokuCode6
        '
        Me.uclHojoShiteiKamokuCode6.Enabled = False
        Me.uclHojoShiteiKamokuCode6.GuideData = Nothing
        Me.uclHojoShiteiKamokuCode6.IsObeyUseSpaceHojo = True
        Me.uclHojoShiteiKamokuCode6.KamokuNaibuID = 0
        Me.uclHojoShiteiKamokuCode6.Location = New System.Drawing.Point(16, 138)
        Me.uclHojoShiteiKamokuCode6.Modified = False
        Me.uclHojoShiteiKamokuCode6.Name = "uclHojoShiteiKamokuCode6"
        Me.uclHojoShiteiKamokuCode6.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoShiteiKamokuCode6.TabIndex = 11
        '
        'uclHojoShiteiKamokuCode7
        '
        Me.uclHojoShiteiKamokuCode7.Enabled = False
        Me.uclHojoShiteiKamokuCode7.GuideData = Nothing
        Me.uclHojoShiteiKamokuCode7.IsObeyUseSpaceHojo = True
        Me.uclHojoShiteiKamokuCode7.KamokuNaibuID = 0
        Me.uclHojoShiteiKamokuCode7.Location = New System.Drawing.Point(16, 157)
        Me.uclHojoShiteiKamokuCode7.Modified = False
        Me.uclHojoShiteiKamokuCode7.Name = "uclHojoShiteiKamokuCode7"
        Me.uclHojoShiteiKamokuCode7.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoShiteiKamokuCode7.TabIndex = 13
        '
        'uclHojoShiteiKamokuCode8
        '
        Me.uclHojoShiteiKamokuCode8.Enabled = False
        Me.uclHojoShiteiKamokuCode8.GuideData = Nothing
        Me.uclHojoShiteiKamokuCode8.IsObeyUseSpaceHojo = True
        Me.uclHojoShiteiKamokuCode8.KamokuNaibuID = 0
        Me.uclHojoShiteiKamokuCode8.Location = New System.Drawing.Point(16, 176)
        Me.uclHojoShiteiKamokuCode8.Modified = False
        Me.uclHojoShiteiKamokuCode8.Name = "uclHojoShiteiKamokuCode8"
        Me.uclHojoShiteiKamokuCode8.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoShiteiKamokuCode8.TabIndex = 15
        '
        'uclHojoShiteiKamokuCode9
        '
        Me.uclHojoShiteiKamokuCode9.Enabled = False
        Me.uclHojoShiteiKamokuCode9.GuideData = Nothing
        Me.uclHojoShiteiKamokuCode9.IsObeyUseSpaceHojo = True
        Me.uclHojoShiteiKamokuCode9.KamokuNaibuID = 0
        Me.uclHojoShiteiKamokuCode9.Location = New System.Drawing.Point(16, 195)
        Me.uclHojoShiteiKamokuCode9.Modified = False
        Me.uclHojoShiteiKamokuCode9.Name = "uclHojoShiteiKamokuCode9"
        Me.uclHojoShiteiKamokuCode9.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoShiteiKamokuCode9.TabIndex = 17
        '
        'uclHojoShiteiKamokuCode10
        '
        Me.uclHojoShiteiKamokuCode10.Enabled = False
        Me.uclHojoShiteiKamokuCode10.GuideData = Nothing
        Me.uclHojoShiteiKamokuCode10.IsObeyUseSpaceHojo = True
        Me.uclHojoShiteiKamokuCode10.KamokuNaibuID = 0
        Me.uclHojoShiteiKamokuCode10.Location = New System.Drawing.Point(16, 214)
        Me.uclHojoShiteiKamokuCode10.Modified = False
        Me.uclHojoShiteiKamokuCode10.Name = "uclHojoShiteiKamokuCode10"
        Me.uclHojoShiteiKamokuCode10.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoShiteiKamokuCode10.TabIndex = 19
        '
        'pnlOutputTanni
        '
        Me.pnlOutputTanni.Controls.Add(Me.optOutputTanni1)
        Me.pnlOutputTanni.Controls.Add(Me.optOutputTanni0)
        Me.pnlOutputTanni.Controls.Add(Me.uclOutputTanni)
        Me.pnlOutputTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputTanni.Location = New System.Drawing.Point(5, 312)
        Me.pnlOutputTanni.Name = "pnlOutputTanni"
        Me.pnlOutputTanni.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputTanni.TabIndex = 6
        '
        'optOutputTanni1
        '
        Me.optOutputTanni1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputTanni1.Name = "optOutputTanni1"
        Me.optOutputTanni1.Size = New System.Drawing.Size(56, 24)
        Me.optOutputTanni1.TabIndex = 2
        Me.optOutputTanni1.Text = "千円"
        '
        'optOutputTanni0
        '
        Me.optOutputTanni0.Checked = True
        Me.optOutputTanni0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputTanni0.Name = "optOutputTanni0"
        Me.optOutputTanni0.Size = New System.Drawing.Size(36, 24)
        Me.optOutputTanni0.TabIndex = 1
        Me.optOutputTanni0.TabStop = True
        Me.optOutputTanni0.Text = "円"
        '
        'uclOutputTanni
        '
        Me.uclOutputTanni.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputTanni.Name = "uclOutputTanni"
        Me.uclOutputTanni.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputTanni.TabIndex = 0
        Me.uclOutputTanni.TabStop = False
        Me.uclOutputTanni.Text = "金額単位"
        '
        'gpbHojoShiteiOutputKamoku
        '
        Me.gpbHojoShiteiOutputKamoku.Controls.Add(Me.txtHojoShiteiOutputKamokuName)
        Me.gpbHojoShiteiOutputKamoku.Controls.Add(Me.uclHojoShiteiOutputKamokuCode)
        Me.gpbHojoShiteiOutputKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance7.ForeColor = System.Drawing.Color.Blue
        Me.gpbHojoShiteiOutputKamoku.HeaderAppearance = Appearance7
        Me.gpbHojoShiteiOutputKamoku.Location = New System.Drawing.Point(5, 470)
        Me.gpbHojoShiteiOutputKamoku.Name = "gpbHojoShiteiOutputKamoku"
        Me.gpbHojoShiteiOutputKamoku.Size = New System.Drawing.Size(211, 56)
        Me.gpbHojoShiteiOutputKamoku.TabIndex = 9
        Me.gpbHojoShiteiOutputKamoku.Text = "出力科目"
        '
        'txtHojoShiteiOutputKamokuName
        '
        Me.txtHojoShiteiOutputKamokuName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojoShiteiOutputKamokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoShiteiOutputKamokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoShiteiOutputKamokuName.Location = New System.Drawing.Point(55, 24)
        Me.txtHojoShiteiOutputKamokuName.Name = "txtHojoShiteiOutputKamokuName"
        Me.txtHojoShiteiOutputKamokuName.ReadOnly = True
        Me.txtHojoShiteiOutputKamokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoShiteiOutputKamokuName.Size = New System.Drawing.Size(136, 20)
        Me.txtHojoShiteiOutputKamokuName.TabIndex = 1
        Me.txtHojoShiteiOutputKamokuName.TabStop = False
        Me.txtHojoShiteiOutputKamokuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclHojoShiteiOutputKamokuCode
        '
        Me.uclHojoShiteiOutputKamokuCode.GuideData = Nothing
        Me.uclHojoShiteiOutputKamokuCode.IsUseHojoOnlyFlg = True
        Me.uclHojoShiteiOutputKamokuCode.Location = New System.Drawing.Point(16, 24)
        Me.uclHojoShiteiOutputKamokuCode.Modified = False
        Me.uclHojoShiteiOutputKamokuCode.Name = "uclHojoShiteiOutputKamokuCode"
        Me.uclHojoShiteiOutputKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoShiteiOutputKamokuCode.TabIndex = 0
        '
        'frmZaiHjHibetsuShukeiOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlKanjoShitei)
        Me.Controls.Add(Me.pnlHojoShitei)
        Me.Controls.Add(Me.gpbHojoShiteiOutputKamoku)
        Me.Controls.Add(Me.pnlOutputTanni)
        Me.Controls.Add(Me.gpbSelectKanjoHojo)
        Me.Controls.Add(Me.gpbSelectOutputType)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Controls.Add(Me.pnlOutputKbn)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiHjHibetsuShukeiOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Ascending
        Me.TeishutsuVisible = False
        Me.Text = "日別集計表出力"
        Me.Controls.SetChildIndex(Me.pnlOutputKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputMonth, 0)
        Me.Controls.SetChildIndex(Me.pnlKessanShiwake, 0)
        Me.Controls.SetChildIndex(Me.gpbSelectOutputType, 0)
        Me.Controls.SetChildIndex(Me.gpbSelectKanjoHojo, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputTanni, 0)
        Me.Controls.SetChildIndex(Me.gpbHojoShiteiOutputKamoku, 0)
        Me.Controls.SetChildIndex(Me.pnlHojoShitei, 0)
        Me.Controls.SetChildIndex(Me.pnlKanjoShitei, 0)
        Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
        Me.Controls.SetChildIndex(Me.btnAllClear, 0)
        Me.Controls.SetChildIndex(Me.pnlDuplex, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexGroupBox1, 0)
        Me.Controls.SetChildIndex(Me.pnlPrintShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel2, 0)
        Me.Controls.SetChildIndex(Me.uclHeader, 0)
        Me.Controls.SetChildIndex(Me.btnAllSelect, 0)
        Me.Controls.SetChildIndex(Me.JalnorexStatusBar1, 0)
        Me.Controls.SetChildIndex(Me.uclFunction, 0)
        Me.Controls.SetChildIndex(Me.JalnorexFixGuide1, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        Me.pnlOutputKbn.ResumeLayout(False)
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        CType(Me.gpbSelectOutputType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSelectOutputType.ResumeLayout(False)
        CType(Me.gpbSelectKanjoHojo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSelectKanjoHojo.ResumeLayout(False)
        Me.pnlKanjoShitei.ResumeLayout(False)
        CType(Me.gpbKanjoShiteiSelectPrintRange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKanjoShiteiSelectPrintRange.ResumeLayout(False)
        CType(Me.gpbKanjoShiteiJogaiKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKanjoShiteiJogaiKamoku.ResumeLayout(False)
        CType(Me.txtKanjoShiteiHyojiName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanjoShiteiHyojiName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanjoShiteiHyojiName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanjoShiteiHyojiName4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanjoShiteiHyojiName5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanjoShiteiHyojiName6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanjoShiteiHyojiName7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanjoShiteiHyojiName8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanjoShiteiHyojiName9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanjoShiteiHyojiName10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKanjoShiteiKamokuHanni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKanjoShiteiKamokuHanni.ResumeLayout(False)
        CType(Me.txtKanjoShiteiToKamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanjoShiteiFromKamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHojoShitei.ResumeLayout(False)
        CType(Me.gpbHojoShiteiSelectPrintRange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHojoShiteiSelectPrintRange.ResumeLayout(False)
        CType(Me.gpbHojoShiteiHojoHanni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHojoShiteiHojoHanni.ResumeLayout(False)
        CType(Me.txtHojoShiteiToHojoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojoShiteiFromHojoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbHojoShiteiJogaiKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHojoShiteiJogaiKamoku.ResumeLayout(False)
        CType(Me.txtHojoShiteiHyojiName10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojoShiteiHyojiName9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojoShiteiHyojiName8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojoShiteiHyojiName7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojoShiteiHyojiName6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojoShiteiHyojiName5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojoShiteiHyojiName4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojoShiteiHyojiName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojoShiteiHyojiName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojoShiteiHyojiName1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOutputTanni.ResumeLayout(False)
        CType(Me.gpbHojoShiteiOutputKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHojoShiteiOutputKamoku.ResumeLayout(False)
        CType(Me.txtHojoShiteiOutputKamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
