Partial Public Class frmZaiGtMotochoOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region " Windows フォーム デザイナで生成されたコード "

    '> Windows フォーム デザイナで必要です。
    '* メモ
    '* 以下のプロシージャは Windows フォーム デザイナで必要です。

    '* Windows フォーム デザイナを使用して変更できます。
    '* コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiGtMotochoOutput))
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlOutputKbn = New Framework.UI.JalnorexPanel
        Me.optOutputKbn0 = New Framework.UI.JalnorexRadioButton
        Me.optOutputKbn1 = New Framework.UI.JalnorexRadioButton
        Me.uclOutputKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlOutputMonth = New Framework.UI.JalnorexPanel
        Me.lblToOutputMonth = New Framework.UI.JalnorexLabel
        Me.lblFromToOutputMonth = New Framework.UI.JalnorexLabel
        Me.lblFromOutputMonth = New Framework.UI.JalnorexLabel
        Me.uclToOutputMonth = New Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.uclFromOutputMonth = New Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.uclOutputMonth = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlKessanShiwake = New Framework.UI.JalnorexPanel
        Me.optKessanShiwake1 = New Framework.UI.JalnorexRadioButton
        Me.optKessanShiwake0 = New Framework.UI.JalnorexRadioButton
        Me.uclKessanShiwake = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.gpbOutputKamoku = New Framework.UI.JalnorexGroupBox
        Me.optOutputKamoku2 = New Framework.UI.JalnorexRadioButton
        Me.optOutputKamoku1 = New Framework.UI.JalnorexRadioButton
        Me.optOutputKamoku0 = New Framework.UI.JalnorexRadioButton
        Me.gpbJogaiShiteiKamoku = New Framework.UI.JalnorexGroupBox
        Me.linKamoku = New Framework.UI.JalnorexLine
        Me.lblHyojiName = New Framework.UI.JalnorexLabel
        Me.lblKamokuCode = New Framework.UI.JalnorexLabel
        Me.txtHyojiName10 = New Framework.UI.JalnorexTextEditor
        Me.uclKamokuCode10 = New Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.txtHyojiName9 = New Framework.UI.JalnorexTextEditor
        Me.uclKamokuCode9 = New Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.txtHyojiName8 = New Framework.UI.JalnorexTextEditor
        Me.uclKamokuCode8 = New Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.txtHyojiName7 = New Framework.UI.JalnorexTextEditor
        Me.uclKamokuCode7 = New Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.txtHyojiName6 = New Framework.UI.JalnorexTextEditor
        Me.uclKamokuCode6 = New Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.txtHyojiName5 = New Framework.UI.JalnorexTextEditor
        Me.uclKamokuCode5 = New Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.txtHyojiName4 = New Framework.UI.JalnorexTextEditor
        Me.uclKamokuCode4 = New Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.txtHyojiName3 = New Framework.UI.JalnorexTextEditor
        Me.uclKamokuCode3 = New Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.txtHyojiName2 = New Framework.UI.JalnorexTextEditor
        Me.uclKamokuCode2 = New Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.txtHyojiName1 = New Framework.UI.JalnorexTextEditor
        Me.uclKamokuCode1 = New Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.pnlMotochoKino = New Framework.UI.JalnorexPanel
        Me.optMotochoKino1 = New Framework.UI.JalnorexRadioButton
        Me.optMotochoKino0 = New Framework.UI.JalnorexRadioButton
        Me.uclMotochoKino = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.gpbKamokuPageShitei = New Framework.UI.JalnorexGroupBox
        Me.txtToPage = New Framework.UI.JalnorexNumericEditor
        Me.uclToPage = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclToKamokuCode = New Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.uclToKamoku = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.txtFromPage = New Framework.UI.JalnorexNumericEditor
        Me.lblFromKamokuPageShitei = New Framework.UI.JalnorexLabel
        Me.uclFromPage = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclFromKamokuCode = New Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.uclFromKamoku = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.lblToKamokuPageShitei = New Framework.UI.JalnorexLabel
        Me.pnlMotocho = New Framework.UI.JalnorexPanel
        Me.pnlKensakuMotocho = New Framework.UI.JalnorexPanel
        Me.btnDetailedSearch = New Framework.UI.JalnorexButton
        Me.dgdTekiyo = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtTekiyo = New Framework.UI.JalnorexSheetEx
        Me.pnlShoriBumon = New Framework.UI.JalnorexPanel
        Me.uclShoriBumonCode = New Zai.Fw.UI.ZaiFwBumonIDTextEditor
        Me.uclShoriBumon = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlShoriKamoku = New Framework.UI.JalnorexPanel
        Me.uclShoriKamokuHojoCode = New Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
        Me.uclShoriKamoku = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.gpbKamokuIndex = New Framework.UI.JalnorexGroupBox
        Me.lblKamokuIndexHelp = New Framework.UI.JalnorexLinkLabel
        Me.optCsvHojoOutput1 = New Framework.UI.JalnorexRadioButton
        Me.optCsvHojoOutput0 = New Framework.UI.JalnorexRadioButton
        Me.btnKamokuIndex = New Framework.UI.JalnorexButton
        Me.lblKamokuIndex = New Framework.UI.JalnorexLabel
        Me.chkDuplexBackPageBreak = New Framework.UI.JalnorexCheckEditor
        Me.pnlDuplexBackPageBreak = New Framework.UI.JalnorexPanel
        Me.flpVariablePanel = New Framework.UI.JalnorexFlowLayoutPanel
        Me.pnlGokeiTenki = New Framework.UI.JalnorexPanel
        Me.optGokeiTenki1 = New Framework.UI.JalnorexRadioButton
        Me.optGokeiTenki0 = New Framework.UI.JalnorexRadioButton
        Me.lblGokeiTenki = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optCSV = New Framework.UI.JalnorexRadioButton
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlOutputKbn.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        CType(Me.gpbOutputKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbOutputKamoku.SuspendLayout()
        CType(Me.gpbJogaiShiteiKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbJogaiShiteiKamoku.SuspendLayout()
        CType(Me.txtHyojiName10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMotochoKino.SuspendLayout()
        CType(Me.gpbKamokuPageShitei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKamokuPageShitei.SuspendLayout()
        CType(Me.txtToPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromPage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMotocho.SuspendLayout()
        Me.pnlKensakuMotocho.SuspendLayout()
        Me.dgdTekiyo.SuspendLayout()
        CType(Me.shtTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlShoriBumon.SuspendLayout()
        Me.pnlShoriKamoku.SuspendLayout()
        CType(Me.gpbKamokuIndex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKamokuIndex.SuspendLayout()
        CType(Me.chkDuplexBackPageBreak, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplexBackPageBreak.SuspendLayout()
        Me.flpVariablePanel.SuspendLayout()
        Me.pnlGokeiTenki.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 72)
        Me.JalnorexPanel2.TabIndex = 11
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
        'pnlOutputShurui
        '
        Me.pnlOutputShurui.Controls.Add(Me.optCSV)
        Me.pnlOutputShurui.Controls.SetChildIndex(Me.lblOutput, 0)
        Me.pnlOutputShurui.Controls.SetChildIndex(Me.optExcel, 0)
        Me.pnlOutputShurui.Controls.SetChildIndex(Me.optPreview, 0)
        Me.pnlOutputShurui.Controls.SetChildIndex(Me.optPdf, 0)
        Me.pnlOutputShurui.Controls.SetChildIndex(Me.optPrintOut, 0)
        Me.pnlOutputShurui.Controls.SetChildIndex(Me.lblOutputColon, 0)
        Me.pnlOutputShurui.Controls.SetChildIndex(Me.optCSV, 0)
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(488, 499)
        Me.pnlPrintShurui.Visible = False
        '
        'optManualDuplex
        '
        Me.optManualDuplex.Location = New System.Drawing.Point(371, 1)
        Me.optManualDuplex.Visible = False
        '
        'optAutoDuplex
        '
        Me.optAutoDuplex.Location = New System.Drawing.Point(216, 3)
        Me.optAutoDuplex.TabIndex = 1
        '
        'JalnorexGroupBox1
        '
        appearance4.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = appearance4
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Controls.Add(Me.pnlDuplexBackPageBreak)
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 176)
        Me.pnlDuplex.TabIndex = 2
        Me.pnlDuplex.Controls.SetChildIndex(Me.lblDuplexColon, 0)
        Me.pnlDuplex.Controls.SetChildIndex(Me.optAutoDuplex, 0)
        Me.pnlDuplex.Controls.SetChildIndex(Me.lblDuplex, 0)
        Me.pnlDuplex.Controls.SetChildIndex(Me.optManualDuplex, 0)
        Me.pnlDuplex.Controls.SetChildIndex(Me.optSimplex, 0)
        Me.pnlDuplex.Controls.SetChildIndex(Me.pnlDuplexBackPageBreak, 0)
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 210)
        Me.JalnorexPanel1.TabIndex = 3
        '
        'uclFunction
        '
        Me.uclFunction.F6KeyText = "出力様式"
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'pnlOutputKbn
        '
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn0)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn1)
        Me.pnlOutputKbn.Controls.Add(Me.uclOutputKbn)
        Me.pnlOutputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputKbn.Location = New System.Drawing.Point(5, 244)
        Me.pnlOutputKbn.Name = "pnlOutputKbn"
        Me.pnlOutputKbn.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputKbn.TabIndex = 4
        '
        'optOutputKbn0
        '
        Me.optOutputKbn0.Checked = True
        Me.optOutputKbn0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputKbn0.Name = "optOutputKbn0"
        Me.optOutputKbn0.Size = New System.Drawing.Size(56, 24)
        Me.optOutputKbn0.TabIndex = 0
        Me.optOutputKbn0.TabStop = True
        Me.optOutputKbn0.Text = "当期"
        '
        'optOutputKbn1
        '
        Me.optOutputKbn1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputKbn1.Name = "optOutputKbn1"
        Me.optOutputKbn1.Size = New System.Drawing.Size(56, 24)
        Me.optOutputKbn1.TabIndex = 1
        Me.optOutputKbn1.Text = "翌期"
        '
        'uclOutputKbn
        '
        Me.uclOutputKbn.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputKbn.Name = "uclOutputKbn"
        Me.uclOutputKbn.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputKbn.TabIndex = 20
        Me.uclOutputKbn.TabStop = False
        Me.uclOutputKbn.Text = "出力区分"
        '
        'pnlOutputMonth
        '
        Me.pnlOutputMonth.Controls.Add(Me.lblToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblFromToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblFromOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclFromOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputMonth)
        Me.pnlOutputMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputMonth.Location = New System.Drawing.Point(5, 278)
        Me.pnlOutputMonth.Name = "pnlOutputMonth"
        Me.pnlOutputMonth.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputMonth.TabIndex = 5
        '
        'lblToOutputMonth
        '
        appearance10.TextVAlignAsString = "Middle"
        Me.lblToOutputMonth.Appearance = appearance10
        Me.lblToOutputMonth.Location = New System.Drawing.Point(246, 3)
        Me.lblToOutputMonth.Name = "lblToOutputMonth"
        Me.lblToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblToOutputMonth.TabIndex = 5
        Me.lblToOutputMonth.Text = "月"
        '
        'lblFromToOutputMonth
        '
        appearance14.TextVAlignAsString = "Middle"
        Me.lblFromToOutputMonth.Appearance = appearance14
        Me.lblFromToOutputMonth.Location = New System.Drawing.Point(187, 3)
        Me.lblFromToOutputMonth.Name = "lblFromToOutputMonth"
        Me.lblFromToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromToOutputMonth.TabIndex = 4
        Me.lblFromToOutputMonth.Text = "～"
        '
        'lblFromOutputMonth
        '
        appearance16.TextVAlignAsString = "Middle"
        Me.lblFromOutputMonth.Appearance = appearance16
        Me.lblFromOutputMonth.Location = New System.Drawing.Point(162, 3)
        Me.lblFromOutputMonth.Name = "lblFromOutputMonth"
        Me.lblFromOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromOutputMonth.TabIndex = 3
        Me.lblFromOutputMonth.Text = "月"
        '
        'uclToOutputMonth
        '
        Me.uclToOutputMonth.GuideData = Nothing
        Me.uclToOutputMonth.Location = New System.Drawing.Point(216, 3)
        Me.uclToOutputMonth.Modified = False
        Me.uclToOutputMonth.Name = "uclToOutputMonth"
        Me.uclToOutputMonth.ShiwakeStartCheck = True
        Me.uclToOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclToOutputMonth.TabIndex = 1
        Me.uclToOutputMonth.Value = Nothing
        '
        'uclFromOutputMonth
        '
        Me.uclFromOutputMonth.GuideData = Nothing
        Me.uclFromOutputMonth.Location = New System.Drawing.Point(132, 3)
        Me.uclFromOutputMonth.Modified = False
        Me.uclFromOutputMonth.Name = "uclFromOutputMonth"
        Me.uclFromOutputMonth.ShiwakeStartCheck = True
        Me.uclFromOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclFromOutputMonth.TabIndex = 0
        Me.uclFromOutputMonth.Value = Nothing
        '
        'uclOutputMonth
        '
        Me.uclOutputMonth.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputMonth.Name = "uclOutputMonth"
        Me.uclOutputMonth.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputMonth.TabIndex = 0
        Me.uclOutputMonth.TabStop = False
        Me.uclOutputMonth.Text = "出力月"
        '
        'pnlKessanShiwake
        '
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake1)
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake0)
        Me.pnlKessanShiwake.Controls.Add(Me.uclKessanShiwake)
        Me.pnlKessanShiwake.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKessanShiwake.Location = New System.Drawing.Point(5, 312)
        Me.pnlKessanShiwake.Name = "pnlKessanShiwake"
        Me.pnlKessanShiwake.Size = New System.Drawing.Size(480, 28)
        Me.pnlKessanShiwake.TabIndex = 6
        '
        'optKessanShiwake1
        '
        Me.optKessanShiwake1.Location = New System.Drawing.Point(216, 3)
        Me.optKessanShiwake1.Name = "optKessanShiwake1"
        Me.optKessanShiwake1.Size = New System.Drawing.Size(80, 24)
        Me.optKessanShiwake1.TabIndex = 1
        Me.optKessanShiwake1.Text = "含まない"
        '
        'optKessanShiwake0
        '
        Me.optKessanShiwake0.Checked = True
        Me.optKessanShiwake0.Location = New System.Drawing.Point(132, 3)
        Me.optKessanShiwake0.Name = "optKessanShiwake0"
        Me.optKessanShiwake0.Size = New System.Drawing.Size(56, 24)
        Me.optKessanShiwake0.TabIndex = 0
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
        'gpbOutputKamoku
        '
        Me.gpbOutputKamoku.Controls.Add(Me.optOutputKamoku2)
        Me.gpbOutputKamoku.Controls.Add(Me.optOutputKamoku1)
        Me.gpbOutputKamoku.Controls.Add(Me.optOutputKamoku0)
        Me.gpbOutputKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance31.ForeColor = System.Drawing.Color.Blue
        Me.gpbOutputKamoku.HeaderAppearance = appearance31
        Me.gpbOutputKamoku.Location = New System.Drawing.Point(0, 0)
        Me.gpbOutputKamoku.Name = "gpbOutputKamoku"
        Me.gpbOutputKamoku.Size = New System.Drawing.Size(288, 56)
        Me.gpbOutputKamoku.TabIndex = 0
        Me.gpbOutputKamoku.Text = "出力する科目"
        '
        'optOutputKamoku2
        '
        Me.optOutputKamoku2.Location = New System.Drawing.Point(184, 24)
        Me.optOutputKamoku2.Name = "optOutputKamoku2"
        Me.optOutputKamoku2.Size = New System.Drawing.Size(88, 24)
        Me.optOutputKamoku2.TabIndex = 2
        Me.optOutputKamoku2.Text = "科目指定"
        '
        'optOutputKamoku1
        '
        Me.optOutputKamoku1.Location = New System.Drawing.Point(88, 24)
        Me.optOutputKamoku1.Name = "optOutputKamoku1"
        Me.optOutputKamoku1.Size = New System.Drawing.Size(88, 24)
        Me.optOutputKamoku1.TabIndex = 1
        Me.optOutputKamoku1.Text = "範囲指定"
        '
        'optOutputKamoku0
        '
        Me.optOutputKamoku0.Checked = True
        Me.optOutputKamoku0.Location = New System.Drawing.Point(16, 24)
        Me.optOutputKamoku0.Name = "optOutputKamoku0"
        Me.optOutputKamoku0.Size = New System.Drawing.Size(56, 24)
        Me.optOutputKamoku0.TabIndex = 0
        Me.optOutputKamoku0.TabStop = True
        Me.optOutputKamoku0.Text = "全て"
        '
        'gpbJogaiShiteiKamoku
        '
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.linKamoku)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.lblHyojiName)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.lblKamokuCode)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName10)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuCode10)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName9)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuCode9)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName8)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuCode8)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName7)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuCode7)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName6)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuCode6)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName5)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuCode5)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName4)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuCode4)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName3)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuCode3)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName2)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuCode2)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName1)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuCode1)
        Me.gpbJogaiShiteiKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbJogaiShiteiKamoku.HeaderAppearance = appearance1
        Me.gpbJogaiShiteiKamoku.Location = New System.Drawing.Point(224, 72)
        Me.gpbJogaiShiteiKamoku.Name = "gpbJogaiShiteiKamoku"
        Me.gpbJogaiShiteiKamoku.Size = New System.Drawing.Size(208, 248)
        Me.gpbJogaiShiteiKamoku.TabIndex = 2
        Me.gpbJogaiShiteiKamoku.Text = JogaiKamoku
        '
        'linKamoku
        '
        Me.linKamoku.LineColor = System.Drawing.SystemColors.ControlDark
        Me.linKamoku.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linKamoku.Location = New System.Drawing.Point(55, 25)
        Me.linKamoku.Name = "linKamoku"
        Me.linKamoku.Size = New System.Drawing.Size(1, 18)
        Me.linKamoku.TabIndex = 148
        Me.linKamoku.TabStop = False
        '
        'lblHyojiName
        '
        appearance17.BackColor = System.Drawing.SystemColors.Control
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblHyojiName.Appearance = appearance17
        Me.lblHyojiName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHyojiName.Location = New System.Drawing.Point(55, 24)
        Me.lblHyojiName.Name = "lblHyojiName"
        Me.lblHyojiName.Size = New System.Drawing.Size(136, 20)
        Me.lblHyojiName.TabIndex = 139
        Me.lblHyojiName.Text = "勘定科目名称"
        '
        'lblKamokuCode
        '
        appearance15.BackColor = System.Drawing.SystemColors.Control
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblKamokuCode.Appearance = appearance15
        Me.lblKamokuCode.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKamokuCode.Location = New System.Drawing.Point(16, 24)
        Me.lblKamokuCode.Name = "lblKamokuCode"
        Me.lblKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.lblKamokuCode.TabIndex = 137
        Me.lblKamokuCode.Text = "ｺｰﾄﾞ"
        '
        'txtHyojiName10
        '
        Me.txtHyojiName10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName10.Location = New System.Drawing.Point(55, 214)
        Me.txtHyojiName10.Name = "txtHyojiName10"
        Me.txtHyojiName10.ReadOnly = True
        Me.txtHyojiName10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtHyojiName10.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName10.TabIndex = 151
        Me.txtHyojiName10.TabStop = False
        Me.txtHyojiName10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'uclKamokuCode10
        '
        Me.uclKamokuCode10.GuideData = Nothing
        Me.uclKamokuCode10.Location = New System.Drawing.Point(16, 214)
        Me.uclKamokuCode10.Modified = False
        Me.uclKamokuCode10.Name = "uclKamokuCode10"
        Me.uclKamokuCode10.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCode10.TabIndex = 9
        '
        'txtHyojiName9
        '
        Me.txtHyojiName9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName9.Location = New System.Drawing.Point(55, 195)
        Me.txtHyojiName9.Name = "txtHyojiName9"
        Me.txtHyojiName9.ReadOnly = True
        Me.txtHyojiName9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtHyojiName9.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName9.TabIndex = 153
        Me.txtHyojiName9.TabStop = False
        Me.txtHyojiName9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'uclKamokuCode9
        '
        Me.uclKamokuCode9.GuideData = Nothing
        Me.uclKamokuCode9.Location = New System.Drawing.Point(16, 195)
        Me.uclKamokuCode9.Modified = False
        Me.uclKamokuCode9.Name = "uclKamokuCode9"
        Me.uclKamokuCode9.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCode9.TabIndex = 8
        '
        'txtHyojiName8
        '
        Me.txtHyojiName8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName8.Location = New System.Drawing.Point(55, 176)
        Me.txtHyojiName8.Name = "txtHyojiName8"
        Me.txtHyojiName8.ReadOnly = True
        Me.txtHyojiName8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtHyojiName8.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName8.TabIndex = 149
        Me.txtHyojiName8.TabStop = False
        Me.txtHyojiName8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'uclKamokuCode8
        '
        Me.uclKamokuCode8.GuideData = Nothing
        Me.uclKamokuCode8.Location = New System.Drawing.Point(16, 176)
        Me.uclKamokuCode8.Modified = False
        Me.uclKamokuCode8.Name = "uclKamokuCode8"
        Me.uclKamokuCode8.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCode8.TabIndex = 7
        '
        'txtHyojiName7
        '
        Me.txtHyojiName7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName7.Location = New System.Drawing.Point(55, 157)
        Me.txtHyojiName7.Name = "txtHyojiName7"
        Me.txtHyojiName7.ReadOnly = True
        Me.txtHyojiName7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtHyojiName7.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName7.TabIndex = 150
        Me.txtHyojiName7.TabStop = False
        Me.txtHyojiName7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'uclKamokuCode7
        '
        Me.uclKamokuCode7.GuideData = Nothing
        Me.uclKamokuCode7.Location = New System.Drawing.Point(16, 157)
        Me.uclKamokuCode7.Modified = False
        Me.uclKamokuCode7.Name = "uclKamokuCode7"
        Me.uclKamokuCode7.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCode7.TabIndex = 6
        '
        'txtHyojiName6
        '
        Me.txtHyojiName6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName6.Location = New System.Drawing.Point(55, 138)
        Me.txtHyojiName6.Name = "txtHyojiName6"
        Me.txtHyojiName6.ReadOnly = True
        Me.txtHyojiName6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtHyojiName6.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName6.TabIndex = 152
        Me.txtHyojiName6.TabStop = False
        Me.txtHyojiName6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'uclKamokuCode6
        '
        Me.uclKamokuCode6.GuideData = Nothing
        Me.uclKamokuCode6.Location = New System.Drawing.Point(16, 138)
        Me.uclKamokuCode6.Modified = False
        Me.uclKamokuCode6.Name = "uclKamokuCode6"
        Me.uclKamokuCode6.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCode6.TabIndex = 5
        '
        'txtHyojiName5
        '
        Me.txtHyojiName5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName5.Location = New System.Drawing.Point(55, 119)
        Me.txtHyojiName5.Name = "txtHyojiName5"
        Me.txtHyojiName5.ReadOnly = True
        Me.txtHyojiName5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtHyojiName5.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName5.TabIndex = 140
        Me.txtHyojiName5.TabStop = False
        Me.txtHyojiName5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'uclKamokuCode5
        '
        Me.uclKamokuCode5.GuideData = Nothing
        Me.uclKamokuCode5.Location = New System.Drawing.Point(16, 119)
        Me.uclKamokuCode5.Modified = False
        Me.uclKamokuCode5.Name = "uclKamokuCode5"
        Me.uclKamokuCode5.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCode5.TabIndex = 4
        '
        'txtHyojiName4
        '
        Me.txtHyojiName4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName4.Location = New System.Drawing.Point(55, 100)
        Me.txtHyojiName4.Name = "txtHyojiName4"
        Me.txtHyojiName4.ReadOnly = True
        Me.txtHyojiName4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtHyojiName4.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName4.TabIndex = 142
        Me.txtHyojiName4.TabStop = False
        Me.txtHyojiName4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'uclKamokuCode4
        '
        Me.uclKamokuCode4.GuideData = Nothing
        Me.uclKamokuCode4.Location = New System.Drawing.Point(16, 100)
        Me.uclKamokuCode4.Modified = False
        Me.uclKamokuCode4.Name = "uclKamokuCode4"
        Me.uclKamokuCode4.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCode4.TabIndex = 3
        '
        'txtHyojiName3
        '
        Me.txtHyojiName3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName3.Location = New System.Drawing.Point(55, 81)
        Me.txtHyojiName3.Name = "txtHyojiName3"
        Me.txtHyojiName3.ReadOnly = True
        Me.txtHyojiName3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtHyojiName3.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName3.TabIndex = 136
        Me.txtHyojiName3.TabStop = False
        Me.txtHyojiName3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'uclKamokuCode3
        '
        Me.uclKamokuCode3.GuideData = Nothing
        Me.uclKamokuCode3.Location = New System.Drawing.Point(16, 81)
        Me.uclKamokuCode3.Modified = False
        Me.uclKamokuCode3.Name = "uclKamokuCode3"
        Me.uclKamokuCode3.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCode3.TabIndex = 2
        '
        'txtHyojiName2
        '
        Me.txtHyojiName2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName2.Location = New System.Drawing.Point(55, 62)
        Me.txtHyojiName2.Name = "txtHyojiName2"
        Me.txtHyojiName2.ReadOnly = True
        Me.txtHyojiName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtHyojiName2.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName2.TabIndex = 138
        Me.txtHyojiName2.TabStop = False
        Me.txtHyojiName2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'uclKamokuCode2
        '
        Me.uclKamokuCode2.GuideData = Nothing
        Me.uclKamokuCode2.Location = New System.Drawing.Point(16, 62)
        Me.uclKamokuCode2.Modified = False
        Me.uclKamokuCode2.Name = "uclKamokuCode2"
        Me.uclKamokuCode2.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCode2.TabIndex = 1
        '
        'txtHyojiName1
        '
        Me.txtHyojiName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName1.Location = New System.Drawing.Point(55, 43)
        Me.txtHyojiName1.Name = "txtHyojiName1"
        Me.txtHyojiName1.ReadOnly = True
        Me.txtHyojiName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtHyojiName1.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName1.TabIndex = 141
        Me.txtHyojiName1.TabStop = False
        Me.txtHyojiName1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'uclKamokuCode1
        '
        Me.uclKamokuCode1.GuideData = Nothing
        Me.uclKamokuCode1.Location = New System.Drawing.Point(16, 43)
        Me.uclKamokuCode1.Modified = False
        Me.uclKamokuCode1.Name = "uclKamokuCode1"
        Me.uclKamokuCode1.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCode1.TabIndex = 0
        '
        'pnlMotochoKino
        '
        Me.pnlMotochoKino.Controls.Add(Me.optMotochoKino1)
        Me.pnlMotochoKino.Controls.Add(Me.optMotochoKino0)
        Me.pnlMotochoKino.Controls.Add(Me.uclMotochoKino)
        Me.pnlMotochoKino.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlMotochoKino.Location = New System.Drawing.Point(0, 33)
        Me.pnlMotochoKino.Margin = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.pnlMotochoKino.Name = "pnlMotochoKino"
        Me.pnlMotochoKino.Size = New System.Drawing.Size(480, 28)
        Me.pnlMotochoKino.TabIndex = 1
        '
        'optMotochoKino1
        '
        Me.optMotochoKino1.Location = New System.Drawing.Point(216, 3)
        Me.optMotochoKino1.Name = "optMotochoKino1"
        Me.optMotochoKino1.Size = New System.Drawing.Size(88, 24)
        Me.optMotochoKino1.TabIndex = 1
        Me.optMotochoKino1.Text = "検索元帳"
        '
        'optMotochoKino0
        '
        Me.optMotochoKino0.Checked = True
        Me.optMotochoKino0.Location = New System.Drawing.Point(132, 3)
        Me.optMotochoKino0.Name = "optMotochoKino0"
        Me.optMotochoKino0.Size = New System.Drawing.Size(92, 24)
        Me.optMotochoKino0.TabIndex = 0
        Me.optMotochoKino0.TabStop = True
        Me.optMotochoKino0.Text = "元帳"
        '
        'uclMotochoKino
        '
        Me.uclMotochoKino.Location = New System.Drawing.Point(4, 3)
        Me.uclMotochoKino.Name = "uclMotochoKino"
        Me.uclMotochoKino.Size = New System.Drawing.Size(125, 24)
        Me.uclMotochoKino.TabIndex = 0
        Me.uclMotochoKino.TabStop = False
        Me.uclMotochoKino.Text = "元帳機能"
        '
        'gpbKamokuPageShitei
        '
        Me.gpbKamokuPageShitei.Controls.Add(Me.txtToPage)
        Me.gpbKamokuPageShitei.Controls.Add(Me.uclToPage)
        Me.gpbKamokuPageShitei.Controls.Add(Me.uclToKamokuCode)
        Me.gpbKamokuPageShitei.Controls.Add(Me.uclToKamoku)
        Me.gpbKamokuPageShitei.Controls.Add(Me.txtFromPage)
        Me.gpbKamokuPageShitei.Controls.Add(Me.lblFromKamokuPageShitei)
        Me.gpbKamokuPageShitei.Controls.Add(Me.uclFromPage)
        Me.gpbKamokuPageShitei.Controls.Add(Me.uclFromKamokuCode)
        Me.gpbKamokuPageShitei.Controls.Add(Me.uclFromKamoku)
        Me.gpbKamokuPageShitei.Controls.Add(Me.lblToKamokuPageShitei)
        Me.gpbKamokuPageShitei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance6.ForeColor = System.Drawing.Color.Blue
        Me.gpbKamokuPageShitei.HeaderAppearance = appearance6
        Me.gpbKamokuPageShitei.Location = New System.Drawing.Point(0, 72)
        Me.gpbKamokuPageShitei.Name = "gpbKamokuPageShitei"
        Me.gpbKamokuPageShitei.Size = New System.Drawing.Size(216, 128)
        Me.gpbKamokuPageShitei.TabIndex = 1
        Me.gpbKamokuPageShitei.Text = "科目コードとページの指定"
        '
        'txtToPage
        '
        Me.txtToPage.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToPage.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtToPage.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("####", "", "", "-", "", "", "")
        Me.txtToPage.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtToPage.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToPage.Format = New GrapeCity.Win.Input.NumberDisplayFormat("####", "", "", "-", "", "", "")
        Me.txtToPage.Location = New System.Drawing.Point(160, 80)
        Me.txtToPage.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtToPage.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToPage.Name = "txtToPage"
        Me.txtToPage.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtToPage.Size = New System.Drawing.Size(40, 20)
        Me.txtToPage.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtToPage.TabIndex = 3
        Me.txtToPage.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtToPage.Value = Nothing
        '
        'uclToPage
        '
        Me.uclToPage.Location = New System.Drawing.Point(112, 80)
        Me.uclToPage.Name = "uclToPage"
        Me.uclToPage.Size = New System.Drawing.Size(48, 20)
        Me.uclToPage.TabIndex = 8
        Me.uclToPage.TabStop = False
        Me.uclToPage.Text = "ページ"
        '
        'uclToKamokuCode
        '
        Me.uclToKamokuCode.GuideData = Nothing
        Me.uclToKamokuCode.Location = New System.Drawing.Point(64, 80)
        Me.uclToKamokuCode.Modified = False
        Me.uclToKamokuCode.Name = "uclToKamokuCode"
        Me.uclToKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToKamokuCode.TabIndex = 2
        '
        'uclToKamoku
        '
        Me.uclToKamoku.Location = New System.Drawing.Point(16, 80)
        Me.uclToKamoku.Name = "uclToKamoku"
        Me.uclToKamoku.Size = New System.Drawing.Size(48, 20)
        Me.uclToKamoku.TabIndex = 7
        Me.uclToKamoku.TabStop = False
        Me.uclToKamoku.Text = "コード"
        '
        'txtFromPage
        '
        Me.txtFromPage.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromPage.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtFromPage.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("####", "", "", "-", "", "", "")
        Me.txtFromPage.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFromPage.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromPage.Format = New GrapeCity.Win.Input.NumberDisplayFormat("####", "", "", "-", "", "", "")
        Me.txtFromPage.Location = New System.Drawing.Point(160, 32)
        Me.txtFromPage.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtFromPage.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromPage.Name = "txtFromPage"
        Me.txtFromPage.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtFromPage.Size = New System.Drawing.Size(40, 20)
        Me.txtFromPage.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFromPage.TabIndex = 1
        Me.txtFromPage.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFromPage.Value = Nothing
        '
        'lblFromKamokuPageShitei
        '
        appearance7.TextVAlignAsString = "Middle"
        Me.lblFromKamokuPageShitei.Appearance = appearance7
        Me.lblFromKamokuPageShitei.Location = New System.Drawing.Point(176, 56)
        Me.lblFromKamokuPageShitei.Name = "lblFromKamokuPageShitei"
        Me.lblFromKamokuPageShitei.Size = New System.Drawing.Size(32, 20)
        Me.lblFromKamokuPageShitei.TabIndex = 6
        Me.lblFromKamokuPageShitei.Text = "から"
        '
        'uclFromPage
        '
        Me.uclFromPage.Location = New System.Drawing.Point(112, 32)
        Me.uclFromPage.Name = "uclFromPage"
        Me.uclFromPage.Size = New System.Drawing.Size(48, 20)
        Me.uclFromPage.TabIndex = 5
        Me.uclFromPage.TabStop = False
        Me.uclFromPage.Text = "ページ"
        '
        'uclFromKamokuCode
        '
        Me.uclFromKamokuCode.GuideData = Nothing
        Me.uclFromKamokuCode.Location = New System.Drawing.Point(64, 32)
        Me.uclFromKamokuCode.Modified = False
        Me.uclFromKamokuCode.Name = "uclFromKamokuCode"
        Me.uclFromKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromKamokuCode.TabIndex = 0
        '
        'uclFromKamoku
        '
        Me.uclFromKamoku.Location = New System.Drawing.Point(16, 32)
        Me.uclFromKamoku.Name = "uclFromKamoku"
        Me.uclFromKamoku.Size = New System.Drawing.Size(48, 20)
        Me.uclFromKamoku.TabIndex = 4
        Me.uclFromKamoku.TabStop = False
        Me.uclFromKamoku.Text = "コード"
        '
        'lblToKamokuPageShitei
        '
        appearance8.TextVAlignAsString = "Middle"
        Me.lblToKamokuPageShitei.Appearance = appearance8
        Me.lblToKamokuPageShitei.Location = New System.Drawing.Point(176, 104)
        Me.lblToKamokuPageShitei.Name = "lblToKamokuPageShitei"
        Me.lblToKamokuPageShitei.Size = New System.Drawing.Size(32, 20)
        Me.lblToKamokuPageShitei.TabIndex = 9
        Me.lblToKamokuPageShitei.Text = "まで"
        '
        'pnlMotocho
        '
        Me.pnlMotocho.Controls.Add(Me.gpbOutputKamoku)
        Me.pnlMotocho.Controls.Add(Me.gpbKamokuPageShitei)
        Me.pnlMotocho.Controls.Add(Me.gpbJogaiShiteiKamoku)
        Me.pnlMotocho.Location = New System.Drawing.Point(488, 152)
        Me.pnlMotocho.Name = "pnlMotocho"
        Me.pnlMotocho.Size = New System.Drawing.Size(440, 328)
        Me.pnlMotocho.TabIndex = 8
        '
        'pnlKensakuMotocho
        '
        Me.pnlKensakuMotocho.Controls.Add(Me.btnDetailedSearch)
        Me.pnlKensakuMotocho.Controls.Add(Me.dgdTekiyo)
        Me.pnlKensakuMotocho.Controls.Add(Me.pnlShoriBumon)
        Me.pnlKensakuMotocho.Controls.Add(Me.pnlShoriKamoku)
        Me.pnlKensakuMotocho.Location = New System.Drawing.Point(488, 152)
        Me.pnlKensakuMotocho.Name = "pnlKensakuMotocho"
        Me.pnlKensakuMotocho.Size = New System.Drawing.Size(488, 344)
        Me.pnlKensakuMotocho.TabIndex = 9
        '
        'btnDetailedSearch
        '
        Me.btnDetailedSearch.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnDetailedSearch.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDetailedSearch.Location = New System.Drawing.Point(0, 304)
        Me.btnDetailedSearch.Name = "btnDetailedSearch"
        Me.btnDetailedSearch.Size = New System.Drawing.Size(112, 32)
        Me.btnDetailedSearch.TabIndex = 3
        Me.btnDetailedSearch.Text = "詳細検索設定"
        Me.btnDetailedSearch.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'dgdTekiyo
        '
        Me.dgdTekiyo.Controls.Add(Me.shtTekiyo)
        Me.dgdTekiyo.KeepHighlighted = False
        Me.dgdTekiyo.Location = New System.Drawing.Point(0, 72)
        Me.dgdTekiyo.Name = "dgdTekiyo"
        Me.dgdTekiyo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdTekiyo.ShowTabs = False
        Me.dgdTekiyo.Size = New System.Drawing.Size(452, 224)
        Me.dgdTekiyo.TabFont = CType(New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), System.Drawing.Font)
        Me.dgdTekiyo.TabIndex = 2
        '
        'shtTekiyo
        '
        Me.shtTekiyo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtTekiyo.CustomToolTipInfo = New Framework.Data.SheetToolTipDataCollection
        Me.shtTekiyo.Data = CType(resources.GetObject("shtTekiyo.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtTekiyo.HoldBackColor = System.Drawing.Color.Empty
        Me.shtTekiyo.HoldForeColor = System.Drawing.Color.Empty
        Me.shtTekiyo.Location = New System.Drawing.Point(2, 2)
        Me.shtTekiyo.Name = "shtTekiyo"
        Me.shtTekiyo.Size = New System.Drawing.Size(448, 220)
        Me.shtTekiyo.TabIndex = 0
        Me.shtTekiyo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'pnlShoriBumon
        '
        Me.pnlShoriBumon.Controls.Add(Me.uclShoriBumonCode)
        Me.pnlShoriBumon.Controls.Add(Me.uclShoriBumon)
        Me.pnlShoriBumon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlShoriBumon.Location = New System.Drawing.Point(0, 34)
        Me.pnlShoriBumon.Name = "pnlShoriBumon"
        Me.pnlShoriBumon.Size = New System.Drawing.Size(480, 28)
        Me.pnlShoriBumon.TabIndex = 1
        '
        'uclShoriBumonCode
        '
        Me.uclShoriBumonCode.BumonLevel = 0
        Me.uclShoriBumonCode.GuideData = Nothing
        Me.uclShoriBumonCode.IsHasseiBumon = False
        Me.uclShoriBumonCode.IsKyotsuhiBumon = False
        Me.uclShoriBumonCode.IsNinniShukeisaki = False
        Me.uclShoriBumonCode.Location = New System.Drawing.Point(132, 3)
        Me.uclShoriBumonCode.Modified = False
        Me.uclShoriBumonCode.Name = "uclShoriBumonCode"
        Me.uclShoriBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclShoriBumonCode.TabIndex = 0
        '
        'uclShoriBumon
        '
        Me.uclShoriBumon.Location = New System.Drawing.Point(4, 3)
        Me.uclShoriBumon.Name = "uclShoriBumon"
        Me.uclShoriBumon.Size = New System.Drawing.Size(125, 24)
        Me.uclShoriBumon.TabIndex = 0
        Me.uclShoriBumon.TabStop = False
        Me.uclShoriBumon.Text = "処理する部門"
        '
        'pnlShoriKamoku
        '
        Me.pnlShoriKamoku.Controls.Add(Me.uclShoriKamokuHojoCode)
        Me.pnlShoriKamoku.Controls.Add(Me.uclShoriKamoku)
        Me.pnlShoriKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlShoriKamoku.Location = New System.Drawing.Point(0, 0)
        Me.pnlShoriKamoku.Name = "pnlShoriKamoku"
        Me.pnlShoriKamoku.Size = New System.Drawing.Size(480, 28)
        Me.pnlShoriKamoku.TabIndex = 0
        '
        'uclShoriKamokuHojoCode
        '
        Me.uclShoriKamokuHojoCode.HojoGuideData = Nothing
        Me.uclShoriKamokuHojoCode.HojoModified = False
        Me.uclShoriKamokuHojoCode.IsObeyUseSpaceHojo = False
        Me.uclShoriKamokuHojoCode.KamokuGuideData = Nothing
        Me.uclShoriKamokuHojoCode.KamokuModified = False
        Me.uclShoriKamokuHojoCode.Location = New System.Drawing.Point(132, 3)
        Me.uclShoriKamokuHojoCode.Name = "uclShoriKamokuHojoCode"
        Me.uclShoriKamokuHojoCode.Size = New System.Drawing.Size(96, 20)
        Me.uclShoriKamokuHojoCode.TabIndex = 0
        '
        'uclShoriKamoku
        '
        Me.uclShoriKamoku.Location = New System.Drawing.Point(4, 3)
        Me.uclShoriKamoku.Name = "uclShoriKamoku"
        Me.uclShoriKamoku.Size = New System.Drawing.Size(125, 24)
        Me.uclShoriKamoku.TabIndex = 0
        Me.uclShoriKamoku.TabStop = False
        Me.uclShoriKamoku.Text = "処理する科目"
        '
        'gpbKamokuIndex
        '
        Me.gpbKamokuIndex.Controls.Add(Me.lblKamokuIndexHelp)
        Me.gpbKamokuIndex.Controls.Add(Me.optCsvHojoOutput1)
        Me.gpbKamokuIndex.Controls.Add(Me.optCsvHojoOutput0)
        Me.gpbKamokuIndex.Controls.Add(Me.btnKamokuIndex)
        Me.gpbKamokuIndex.Controls.Add(Me.lblKamokuIndex)
        Me.gpbKamokuIndex.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance9.ForeColor = System.Drawing.Color.Blue
        Me.gpbKamokuIndex.HeaderAppearance = appearance9
        Me.gpbKamokuIndex.Location = New System.Drawing.Point(5, 425)
        Me.gpbKamokuIndex.Name = "gpbKamokuIndex"
        Me.gpbKamokuIndex.Size = New System.Drawing.Size(472, 128)
        Me.gpbKamokuIndex.TabIndex = 10
        Me.gpbKamokuIndex.Text = "らくらくインデックス用データ出力"
        '
        'lblKamokuIndexHelp
        '
        Me.lblKamokuIndexHelp.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamokuIndexHelp.Location = New System.Drawing.Point(155, 22)
        Me.lblKamokuIndexHelp.Name = "lblKamokuIndexHelp"
        Me.lblKamokuIndexHelp.Size = New System.Drawing.Size(110, 23)
        Me.lblKamokuIndexHelp.TabIndex = 10001
        Me.lblKamokuIndexHelp.TabStop = True
        Me.lblKamokuIndexHelp.Text = "らくらくインデックス"
        Me.lblKamokuIndexHelp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'optCsvHojoOutput1
        '
        Me.optCsvHojoOutput1.AutoSize = True
        Me.optCsvHojoOutput1.Location = New System.Drawing.Point(180, 94)
        Me.optCsvHojoOutput1.Name = "optCsvHojoOutput1"
        Me.optCsvHojoOutput1.Size = New System.Drawing.Size(195, 19)
        Me.optCsvHojoOutput1.TabIndex = 1
        Me.optCsvHojoOutput1.Text = "勘定科目と補助科目を出力"
        '
        'optCsvHojoOutput0
        '
        Me.optCsvHojoOutput0.AutoSize = True
        Me.optCsvHojoOutput0.Checked = True
        Me.optCsvHojoOutput0.Location = New System.Drawing.Point(29, 94)
        Me.optCsvHojoOutput0.Name = "optCsvHojoOutput0"
        Me.optCsvHojoOutput0.Size = New System.Drawing.Size(140, 19)
        Me.optCsvHojoOutput0.TabIndex = 0
        Me.optCsvHojoOutput0.TabStop = True
        Me.optCsvHojoOutput0.Text = "勘定科目のみ出力"
        '
        'btnKamokuIndex
        '
        Me.btnKamokuIndex.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnKamokuIndex.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKamokuIndex.Location = New System.Drawing.Point(380, 89)
        Me.btnKamokuIndex.Name = "btnKamokuIndex"
        Me.btnKamokuIndex.Size = New System.Drawing.Size(79, 32)
        Me.btnKamokuIndex.TabIndex = 2
        Me.btnKamokuIndex.Text = "出力開始"
        Me.btnKamokuIndex.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblKamokuIndex
        '
        Me.lblKamokuIndex.Location = New System.Drawing.Point(17, 22)
        Me.lblKamokuIndex.Name = "lblKamokuIndex"
        Me.lblKamokuIndex.Size = New System.Drawing.Size(449, 66)
        Me.lblKamokuIndex.TabIndex = 2
        Me.lblKamokuIndex.Text = "インターネットを介して、らくらくインデックス を注文するために使用するCSVファイルを出力します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "指示画面の内容とF6:出力様式の内容に従い、総勘定元帳として出力" &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "される科目名をCSVファイルに出力します。"
        '
        'chkDuplexBackPageBreak
        '
        appearance5.FontData.Name = "MS UI Gothic"
        appearance5.FontData.SizeInPoints = 11.0!
        Me.chkDuplexBackPageBreak.Appearance = appearance5
        Me.chkDuplexBackPageBreak.Checked = True
        Me.chkDuplexBackPageBreak.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDuplexBackPageBreak.Location = New System.Drawing.Point(0, 2)
        Me.chkDuplexBackPageBreak.Name = "chkDuplexBackPageBreak"
        Me.chkDuplexBackPageBreak.Size = New System.Drawing.Size(170, 19)
        Me.chkDuplexBackPageBreak.TabIndex = 14
        Me.chkDuplexBackPageBreak.Text = "裏面が別科目時は改頁"
        '
        'pnlDuplexBackPageBreak
        '
        Me.pnlDuplexBackPageBreak.Controls.Add(Me.chkDuplexBackPageBreak)
        Me.pnlDuplexBackPageBreak.Location = New System.Drawing.Point(308, 3)
        Me.pnlDuplexBackPageBreak.Name = "pnlDuplexBackPageBreak"
        Me.pnlDuplexBackPageBreak.Size = New System.Drawing.Size(172, 22)
        Me.pnlDuplexBackPageBreak.TabIndex = 15
        '
        'flpVariablePanel
        '
        Me.flpVariablePanel.Controls.Add(Me.pnlGokeiTenki)
        Me.flpVariablePanel.Controls.Add(Me.pnlMotochoKino)
        Me.flpVariablePanel.Location = New System.Drawing.Point(5, 346)
        Me.flpVariablePanel.Name = "flpVariablePanel"
        Me.flpVariablePanel.Size = New System.Drawing.Size(480, 74)
        Me.flpVariablePanel.TabIndex = 7
        '
        'pnlGokeiTenki
        '
        Me.pnlGokeiTenki.Controls.Add(Me.optGokeiTenki1)
        Me.pnlGokeiTenki.Controls.Add(Me.optGokeiTenki0)
        Me.pnlGokeiTenki.Controls.Add(Me.lblGokeiTenki)
        Me.pnlGokeiTenki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlGokeiTenki.Location = New System.Drawing.Point(0, 0)
        Me.pnlGokeiTenki.Margin = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.pnlGokeiTenki.Name = "pnlGokeiTenki"
        Me.pnlGokeiTenki.Size = New System.Drawing.Size(480, 28)
        Me.pnlGokeiTenki.TabIndex = 0
        '
        'optGokeiTenki1
        '
        Me.optGokeiTenki1.Location = New System.Drawing.Point(238, 3)
        Me.optGokeiTenki1.Name = "optGokeiTenki1"
        Me.optGokeiTenki1.Size = New System.Drawing.Size(196, 24)
        Me.optGokeiTenki1.TabIndex = 1
        Me.optGokeiTenki1.Text = "全ての明細を出力する"
        '
        'optGokeiTenki0
        '
        Me.optGokeiTenki0.Checked = True
        Me.optGokeiTenki0.Location = New System.Drawing.Point(132, 3)
        Me.optGokeiTenki0.Name = "optGokeiTenki0"
        Me.optGokeiTenki0.Size = New System.Drawing.Size(92, 24)
        Me.optGokeiTenki0.TabIndex = 0
        Me.optGokeiTenki0.TabStop = True
        Me.optGokeiTenki0.Text = "設定に従う"
        '
        'lblGokeiTenki
        '
        Me.lblGokeiTenki.Location = New System.Drawing.Point(4, 3)
        Me.lblGokeiTenki.Name = "lblGokeiTenki"
        Me.lblGokeiTenki.Size = New System.Drawing.Size(125, 24)
        Me.lblGokeiTenki.TabIndex = 0
        Me.lblGokeiTenki.TabStop = False
        Me.lblGokeiTenki.Text = "合計転記"
        '
        'optCSV
        '
        Me.optCSV.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.optCSV.Location = New System.Drawing.Point(412, 3)
        Me.optCSV.Name = "optCSV"
        Me.optCSV.Size = New System.Drawing.Size(60, 24)
        Me.optCSV.TabIndex = 10000
        Me.optCSV.Text = "CSV"
        '
        'frmZaiGtMotochoOutput
        '
        Me.AutoDuplexUse = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlKensakuMotocho)
        Me.Controls.Add(Me.flpVariablePanel)
        Me.Controls.Add(Me.gpbKamokuIndex)
        Me.Controls.Add(Me.pnlMotocho)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Controls.Add(Me.pnlOutputKbn)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"GtMotocho"}
        Me.HikaeVisible = False
        Me.IsDummyProgressbar = False
        Me.isManualProgressPageUp = True
        Me.IsShowMaxPage = True
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiGtMotochoOutput"
        Me.OutputOrderDirection = Framework.Report.Engine.frmFwkPrintShijiBase.Direction.DESC
        Me.TeishutsuVisible = False
        Me.Text = "総勘定元帳出力"
        Me.UseProgress = True
        Me.Controls.SetChildIndex(Me.pnlOutputKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputMonth, 0)
        Me.Controls.SetChildIndex(Me.pnlKessanShiwake, 0)
        Me.Controls.SetChildIndex(Me.pnlMotocho, 0)
        Me.Controls.SetChildIndex(Me.gpbKamokuIndex, 0)
        Me.Controls.SetChildIndex(Me.flpVariablePanel, 0)
        Me.Controls.SetChildIndex(Me.pnlKensakuMotocho, 0)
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
        CType(Me.gpbOutputKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOutputKamoku.ResumeLayout(False)
        CType(Me.gpbJogaiShiteiKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbJogaiShiteiKamoku.ResumeLayout(False)
        CType(Me.txtHyojiName10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMotochoKino.ResumeLayout(False)
        CType(Me.gpbKamokuPageShitei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKamokuPageShitei.ResumeLayout(False)
        CType(Me.txtToPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromPage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMotocho.ResumeLayout(False)
        Me.pnlKensakuMotocho.ResumeLayout(False)
        Me.dgdTekiyo.ResumeLayout(False)
        CType(Me.shtTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlShoriBumon.ResumeLayout(False)
        Me.pnlShoriKamoku.ResumeLayout(False)
        CType(Me.gpbKamokuIndex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKamokuIndex.ResumeLayout(False)
        Me.gpbKamokuIndex.PerformLayout()
        CType(Me.chkDuplexBackPageBreak, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplexBackPageBreak.ResumeLayout(False)
        Me.flpVariablePanel.ResumeLayout(False)
        Me.pnlGokeiTenki.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
