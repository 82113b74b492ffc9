Partial Public Class frmZaiGtSuitochoOutput
    Inherits Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As New Infragistics.Win.Appearance
        Dim appearance2 As New Infragistics.Win.Appearance
        Dim appearance3 As New Infragistics.Win.Appearance
        Dim appearance6 As New Infragistics.Win.Appearance
        Dim appearance8 As New Infragistics.Win.Appearance
        Dim appearance12 As New Infragistics.Win.Appearance

        Dim appearance14 As New Infragistics.Win.Appearance
        Dim appearance15 As New Infragistics.Win.Appearance
        Dim appearance16 As New Infragistics.Win.Appearance
        Dim appearance17 As New Infragistics.Win.Appearance
        Dim appearance18 As New Infragistics.Win.Appearance
        Dim appearance21 As New Infragistics.Win.Appearance

        Me.pnlKessanShiwake = New Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKessanShiwake1 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKessanShiwake0 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKessanShiwake = New Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputMonth = New Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblToOutputMonth = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromToOutputMonth = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromOutputMonth = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclToOutputMonth = New Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclFromOutputMonth = New Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclOutputMonth = New Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputKbn = New Ixvorio.Framework.UI.JalnorexPanel()
        Me.optOutputKbn0 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputKbn1 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclOutputKbn = New Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlMotocho = New Ixvorio.Framework.UI.JalnorexPanel()
        Me.gpbJogaiShiteiKamoku = New Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.linKamokuHojoCode10 = New Ixvorio.Framework.UI.JalnorexLine()
        Me.linKamokuHojoCode9 = New Ixvorio.Framework.UI.JalnorexLine()
        Me.linKamokuHojoCode8 = New Ixvorio.Framework.UI.JalnorexLine()
        Me.linKamokuHojoCode7 = New Ixvorio.Framework.UI.JalnorexLine()
        Me.linKamokuHojoCode6 = New Ixvorio.Framework.UI.JalnorexLine()
        Me.linKamokuHojoCode5 = New Ixvorio.Framework.UI.JalnorexLine()
        Me.linKamokuHojoCode4 = New Ixvorio.Framework.UI.JalnorexLine()
        Me.linKamokuHojoCode3 = New Ixvorio.Framework.UI.JalnorexLine()
        Me.linKamokuHojoCode1 = New Ixvorio.Framework.UI.JalnorexLine()
        Me.linKamokuHojoCode2 = New Ixvorio.Framework.UI.JalnorexLine()
        Me.linHeader2 = New Ixvorio.Framework.UI.JalnorexLine()
        Me.linHeader1 = New Ixvorio.Framework.UI.JalnorexLine()
        Me.linHeader0 = New Ixvorio.Framework.UI.JalnorexLine()
        Me.lblHyojiName = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtHyojiName1 = New Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblHojoCode = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKamokuCode = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclKamokuHojoCode1 = New Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.lblCode = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtHyojiName10 = New Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtHyojiName9 = New Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtHyojiName8 = New Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtHyojiName7 = New Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtHyojiName6 = New Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtHyojiName5 = New Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtHyojiName4 = New Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtHyojiName3 = New Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtHyojiName2 = New Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKamokuHojoCode10 = New Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.uclKamokuHojoCode9 = New Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.uclKamokuHojoCode8 = New Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.uclKamokuHojoCode7 = New Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.uclKamokuHojoCode6 = New Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.uclKamokuHojoCode5 = New Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.uclKamokuHojoCode4 = New Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.uclKamokuHojoCode3 = New Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.uclKamokuHojoCode2 = New Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.gpbOutputKamoku = New Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optOutputKamoku2 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputKamoku1 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputKamoku0 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbKamokuCodeShitei = New Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblFromToKamokuCode = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclKamokuCodeShiteiTo = New Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.uclKamokuCodeShiteiFrom = New Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.uclKamokuCodeShitei = New Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlDuplexBackPageBreak = New Ixvorio.Framework.UI.JalnorexPanel()
        Me.chkDuplexBackPageBreak = New Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlOutputKbn.SuspendLayout()
        Me.pnlMotocho.SuspendLayout()
        CType(Me.gpbJogaiShiteiKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbJogaiShiteiKamoku.SuspendLayout()
        CType(Me.txtHyojiName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbOutputKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbOutputKamoku.SuspendLayout()
        CType(Me.gpbKamokuCodeShitei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKamokuCodeShitei.SuspendLayout()
        Me.pnlDuplexBackPageBreak.SuspendLayout()
        CType(Me.chkDuplexBackPageBreak, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JalnorexFixGuide1
        '
        Me.JalnorexFixGuide1.TabIndex = 12
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 72)
        Me.JalnorexPanel2.TabIndex = 8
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
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 495)
        Me.pnlPrintShurui.TabIndex = 1001
        Me.pnlPrintShurui.Visible = False
        '
        'optManualDuplex
        '
        Me.optManualDuplex.Location = New System.Drawing.Point(388, 3)
        Me.optManualDuplex.Visible = False
        '
        'optAutoDuplex
        '
        Me.optAutoDuplex.Location = New System.Drawing.Point(216, 3)
        '
        'btnAllSelect
        '
        Me.btnAllSelect.TabIndex = 9
        '
        'btnAllClear
        '
        Me.btnAllClear.TabIndex = LastKamokuIndex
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
        Me.uclFunction.TabIndex = 13
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.TabIndex = 14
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
        appearance1.TextVAlignAsString = "Middle"
        Me.lblToOutputMonth.Appearance = appearance1
        Me.lblToOutputMonth.Location = New System.Drawing.Point(246, 3)
        Me.lblToOutputMonth.Name = "lblToOutputMonth"
        Me.lblToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblToOutputMonth.TabIndex = 5
        Me.lblToOutputMonth.Text = "月"
        '
        'lblFromToOutputMonth
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.lblFromToOutputMonth.Appearance = appearance2
        Me.lblFromToOutputMonth.Location = New System.Drawing.Point(187, 3)
        Me.lblFromToOutputMonth.Name = "lblFromToOutputMonth"
        Me.lblFromToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromToOutputMonth.TabIndex = 4
        Me.lblFromToOutputMonth.Text = "～"
        '
        'lblFromOutputMonth
        '
        appearance3.TextVAlignAsString = "Middle"
        Me.lblFromOutputMonth.Appearance = appearance3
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
        'pnlMotocho
        '
        Me.pnlMotocho.Controls.Add(Me.gpbJogaiShiteiKamoku)
        Me.pnlMotocho.Controls.Add(Me.gpbOutputKamoku)
        Me.pnlMotocho.Controls.Add(Me.gpbKamokuCodeShitei)
        Me.pnlMotocho.Location = New System.Drawing.Point(488, 152)
        Me.pnlMotocho.Name = "pnlMotocho"
        Me.pnlMotocho.Size = New System.Drawing.Size(524, 400)
        Me.pnlMotocho.TabIndex = 7
        '
        'gpbJogaiShiteiKamoku
        '
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.linKamokuHojoCode10)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.linKamokuHojoCode9)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.linKamokuHojoCode8)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.linKamokuHojoCode7)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.linKamokuHojoCode6)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.linKamokuHojoCode5)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.linKamokuHojoCode4)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.linKamokuHojoCode3)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.linKamokuHojoCode1)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.linKamokuHojoCode2)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.linHeader2)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.linHeader1)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.linHeader0)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.lblHyojiName)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName1)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.lblHojoCode)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.lblKamokuCode)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuHojoCode1)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.lblCode)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName10)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName9)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName8)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName7)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName6)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName5)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName4)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName3)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName2)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuHojoCode10)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuHojoCode9)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuHojoCode8)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuHojoCode7)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuHojoCode6)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuHojoCode5)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuHojoCode4)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuHojoCode3)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuHojoCode2)
        Me.gpbJogaiShiteiKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance12.ForeColor = System.Drawing.Color.Blue
        Me.gpbJogaiShiteiKamoku.HeaderAppearance = appearance12
        Me.gpbJogaiShiteiKamoku.Location = New System.Drawing.Point(0, 128)
        Me.gpbJogaiShiteiKamoku.Name = "gpbJogaiShiteiKamoku"
        Me.gpbJogaiShiteiKamoku.Size = New System.Drawing.Size(264, 264)
        Me.gpbJogaiShiteiKamoku.TabIndex = LastKamokuIndex
        Me.gpbJogaiShiteiKamoku.Text = GroupName_Jogai
        '
        'linKamokuHojoCode10
        '
        Me.linKamokuHojoCode10.LineColor = System.Drawing.Color.SteelBlue
        Me.linKamokuHojoCode10.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Pointed1
        Me.linKamokuHojoCode10.Location = New System.Drawing.Point(56, 252)
        Me.linKamokuHojoCode10.Name = "linKamokuHojoCode10"
        Me.linKamokuHojoCode10.Size = New System.Drawing.Size(55, 1)
        Me.linKamokuHojoCode10.TabIndex = 159
        Me.linKamokuHojoCode10.TabStop = False
        '
        'linKamokuHojoCode9
        '
        Me.linKamokuHojoCode9.LineColor = System.Drawing.Color.SteelBlue
        Me.linKamokuHojoCode9.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Pointed1
        Me.linKamokuHojoCode9.Location = New System.Drawing.Point(56, 233)
        Me.linKamokuHojoCode9.Name = "linKamokuHojoCode9"
        Me.linKamokuHojoCode9.Size = New System.Drawing.Size(15, 1)
        Me.linKamokuHojoCode9.TabIndex = 158
        Me.linKamokuHojoCode9.TabStop = False
        '
        'linKamokuHojoCode8
        '
        Me.linKamokuHojoCode8.LineColor = System.Drawing.Color.SteelBlue
        Me.linKamokuHojoCode8.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Pointed1
        Me.linKamokuHojoCode8.Location = New System.Drawing.Point(56, 214)
        Me.linKamokuHojoCode8.Name = "linKamokuHojoCode8"
        Me.linKamokuHojoCode8.Size = New System.Drawing.Size(15, 1)
        Me.linKamokuHojoCode8.TabIndex = 157
        Me.linKamokuHojoCode8.TabStop = False
        '
        'linKamokuHojoCode7
        '
        Me.linKamokuHojoCode7.LineColor = System.Drawing.Color.SteelBlue
        Me.linKamokuHojoCode7.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Pointed1
        Me.linKamokuHojoCode7.Location = New System.Drawing.Point(56, 195)
        Me.linKamokuHojoCode7.Name = "linKamokuHojoCode7"
        Me.linKamokuHojoCode7.Size = New System.Drawing.Size(15, 1)
        Me.linKamokuHojoCode7.TabIndex = 156
        Me.linKamokuHojoCode7.TabStop = False
        '
        'linKamokuHojoCode6
        '
        Me.linKamokuHojoCode6.LineColor = System.Drawing.Color.SteelBlue
        Me.linKamokuHojoCode6.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Pointed1
        Me.linKamokuHojoCode6.Location = New System.Drawing.Point(56, 176)
        Me.linKamokuHojoCode6.Name = "linKamokuHojoCode6"
        Me.linKamokuHojoCode6.Size = New System.Drawing.Size(15, 1)
        Me.linKamokuHojoCode6.TabIndex = 155
        Me.linKamokuHojoCode6.TabStop = False
        '
        'linKamokuHojoCode5
        '
        Me.linKamokuHojoCode5.LineColor = System.Drawing.Color.SteelBlue
        Me.linKamokuHojoCode5.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Pointed1
        Me.linKamokuHojoCode5.Location = New System.Drawing.Point(56, 157)
        Me.linKamokuHojoCode5.Name = "linKamokuHojoCode5"
        Me.linKamokuHojoCode5.Size = New System.Drawing.Size(15, 1)
        Me.linKamokuHojoCode5.TabIndex = 154
        Me.linKamokuHojoCode5.TabStop = False
        '
        'linKamokuHojoCode4
        '
        Me.linKamokuHojoCode4.LineColor = System.Drawing.Color.SteelBlue
        Me.linKamokuHojoCode4.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Pointed1
        Me.linKamokuHojoCode4.Location = New System.Drawing.Point(56, 138)
        Me.linKamokuHojoCode4.Name = "linKamokuHojoCode4"
        Me.linKamokuHojoCode4.Size = New System.Drawing.Size(15, 1)
        Me.linKamokuHojoCode4.TabIndex = 153
        Me.linKamokuHojoCode4.TabStop = False
        '
        'linKamokuHojoCode3
        '
        Me.linKamokuHojoCode3.LineColor = System.Drawing.Color.SteelBlue
        Me.linKamokuHojoCode3.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Pointed1
        Me.linKamokuHojoCode3.Location = New System.Drawing.Point(56, 119)
        Me.linKamokuHojoCode3.Name = "linKamokuHojoCode3"
        Me.linKamokuHojoCode3.Size = New System.Drawing.Size(15, 1)
        Me.linKamokuHojoCode3.TabIndex = 152
        Me.linKamokuHojoCode3.TabStop = False
        '
        'linKamokuHojoCode1
        '
        Me.linKamokuHojoCode1.LineColor = System.Drawing.Color.SteelBlue
        Me.linKamokuHojoCode1.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Pointed1
        Me.linKamokuHojoCode1.Location = New System.Drawing.Point(56, 81)
        Me.linKamokuHojoCode1.Name = "linKamokuHojoCode1"
        Me.linKamokuHojoCode1.Size = New System.Drawing.Size(15, 1)
        Me.linKamokuHojoCode1.TabIndex = 150
        Me.linKamokuHojoCode1.TabStop = False
        '
        'linKamokuHojoCode2
        '
        Me.linKamokuHojoCode2.LineColor = System.Drawing.Color.SteelBlue
        Me.linKamokuHojoCode2.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Pointed1
        Me.linKamokuHojoCode2.Location = New System.Drawing.Point(56, 100)
        Me.linKamokuHojoCode2.Name = "linKamokuHojoCode2"
        Me.linKamokuHojoCode2.Size = New System.Drawing.Size(15, 1)
        Me.linKamokuHojoCode2.TabIndex = 151
        Me.linKamokuHojoCode2.TabStop = False
        '
        'linHeader2
        '
        Me.linHeader2.LineColor = System.Drawing.SystemColors.ControlDark
        Me.linHeader2.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid1
        Me.linHeader2.Location = New System.Drawing.Point(55, 44)
        Me.linHeader2.Name = "linHeader2"
        Me.linHeader2.Size = New System.Drawing.Size(1, 18)
        Me.linHeader2.TabIndex = 149
        Me.linHeader2.TabStop = False
        '
        'linHeader1
        '
        Me.linHeader1.LineColor = System.Drawing.SystemColors.ControlDark
        Me.linHeader1.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Pointed1
        Me.linHeader1.Location = New System.Drawing.Point(17, 43)
        Me.linHeader1.Name = "linHeader1"
        Me.linHeader1.Size = New System.Drawing.Size(93, 1)
        Me.linHeader1.TabIndex = 149
        Me.linHeader1.TabStop = False
        '
        'linHeader0
        '
        Me.linHeader0.LineColor = System.Drawing.SystemColors.ControlDark
        Me.linHeader0.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid1
        Me.linHeader0.Location = New System.Drawing.Point(110, 25)
        Me.linHeader0.Name = "linHeader0"
        Me.linHeader0.Size = New System.Drawing.Size(1, 37)
        Me.linHeader0.TabIndex = 148
        Me.linHeader0.TabStop = False
        '
        'lblHyojiName
        '
        appearance14.BackColor = System.Drawing.SystemColors.Control
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Middle"
        Me.lblHyojiName.Appearance = appearance14
        Me.lblHyojiName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHyojiName.Location = New System.Drawing.Point(110, 24)
        Me.lblHyojiName.Name = "lblHyojiName"
        Me.lblHyojiName.Size = New System.Drawing.Size(136, 39)
        Me.lblHyojiName.TabIndex = 139
        Me.lblHyojiName.Text = "勘定科目名称"
        '
        'txtHyojiName1
        '
        Me.txtHyojiName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName1.Location = New System.Drawing.Point(110, 62)
        Me.txtHyojiName1.Name = "txtHyojiName1"
        Me.txtHyojiName1.ReadOnly = True
        Me.txtHyojiName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.BackTab})
        Me.txtHyojiName1.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName1.TabIndex = 1
        Me.txtHyojiName1.TabStop = False
        Me.txtHyojiName1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblHojoCode
        '
        appearance15.BackColor = System.Drawing.SystemColors.Control
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblHojoCode.Appearance = appearance15
        Me.lblHojoCode.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHojoCode.Location = New System.Drawing.Point(55, 43)
        Me.lblHojoCode.Name = "lblHojoCode"
        Me.lblHojoCode.Size = New System.Drawing.Size(56, 20)
        Me.lblHojoCode.TabIndex = 156
        Me.lblHojoCode.Text = "補助"
        '
        'lblKamokuCode
        '
        appearance16.BackColor = System.Drawing.SystemColors.Control
        appearance16.TextHAlignAsString = "Center"
        appearance16.TextVAlignAsString = "Middle"
        Me.lblKamokuCode.Appearance = appearance16
        Me.lblKamokuCode.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKamokuCode.Location = New System.Drawing.Point(16, 43)
        Me.lblKamokuCode.Name = "lblKamokuCode"
        Me.lblKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.lblKamokuCode.TabIndex = 155
        Me.lblKamokuCode.Text = "科目"
        '
        'uclKamokuHojoCode1
        '
        Me.uclKamokuHojoCode1.HojoGuideData = Nothing
        Me.uclKamokuHojoCode1.HojoModified = False
        Me.uclKamokuHojoCode1.IsObeyUseSpaceHojo = False
        Me.uclKamokuHojoCode1.IsSuitochoOnlyFlg = True
        Me.uclKamokuHojoCode1.KamokuGuideData = Nothing
        Me.uclKamokuHojoCode1.KamokuModified = False
        Me.uclKamokuHojoCode1.Location = New System.Drawing.Point(16, 62)
        Me.uclKamokuHojoCode1.Name = "uclKamokuHojoCode1"
        Me.uclKamokuHojoCode1.Size = New System.Drawing.Size(96, 20)
        Me.uclKamokuHojoCode1.TabIndex = 0
        '
        'lblCode
        '
        appearance17.BackColor = System.Drawing.SystemColors.Control
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblCode.Appearance = appearance17
        Me.lblCode.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblCode.Location = New System.Drawing.Point(16, 24)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(95, 20)
        Me.lblCode.TabIndex = 137
        Me.lblCode.Text = "コード"
        '
        'txtHyojiName10
        '
        Me.txtHyojiName10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName10.Location = New System.Drawing.Point(110, 233)
        Me.txtHyojiName10.Name = "txtHyojiName10"
        Me.txtHyojiName10.ReadOnly = True
        Me.txtHyojiName10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.BackTab})
        Me.txtHyojiName10.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName10.TabIndex = 19
        Me.txtHyojiName10.TabStop = False
        Me.txtHyojiName10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHyojiName9
        '
        Me.txtHyojiName9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName9.Location = New System.Drawing.Point(110, 214)
        Me.txtHyojiName9.Name = "txtHyojiName9"
        Me.txtHyojiName9.ReadOnly = True
        Me.txtHyojiName9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.BackTab})
        Me.txtHyojiName9.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName9.TabIndex = 17
        Me.txtHyojiName9.TabStop = False
        Me.txtHyojiName9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHyojiName8
        '
        Me.txtHyojiName8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName8.Location = New System.Drawing.Point(110, 195)
        Me.txtHyojiName8.Name = "txtHyojiName8"
        Me.txtHyojiName8.ReadOnly = True
        Me.txtHyojiName8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.BackTab})
        Me.txtHyojiName8.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName8.TabIndex = 15
        Me.txtHyojiName8.TabStop = False
        Me.txtHyojiName8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHyojiName7
        '
        Me.txtHyojiName7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName7.Location = New System.Drawing.Point(110, 176)
        Me.txtHyojiName7.Name = "txtHyojiName7"
        Me.txtHyojiName7.ReadOnly = True
        Me.txtHyojiName7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.BackTab})
        Me.txtHyojiName7.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName7.TabIndex = 13
        Me.txtHyojiName7.TabStop = False
        Me.txtHyojiName7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHyojiName6
        '
        Me.txtHyojiName6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName6.Location = New System.Drawing.Point(110, 157)
        Me.txtHyojiName6.Name = "txtHyojiName6"
        Me.txtHyojiName6.ReadOnly = True
        Me.txtHyojiName6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.BackTab})
        Me.txtHyojiName6.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName6.TabIndex = 11
        Me.txtHyojiName6.TabStop = False
        Me.txtHyojiName6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHyojiName5
        '
        Me.txtHyojiName5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName5.Location = New System.Drawing.Point(110, 138)
        Me.txtHyojiName5.Name = "txtHyojiName5"
        Me.txtHyojiName5.ReadOnly = True
        Me.txtHyojiName5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.BackTab})
        Me.txtHyojiName5.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName5.TabIndex = 9
        Me.txtHyojiName5.TabStop = False
        Me.txtHyojiName5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHyojiName4
        '
        Me.txtHyojiName4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName4.Location = New System.Drawing.Point(110, 119)
        Me.txtHyojiName4.Name = "txtHyojiName4"
        Me.txtHyojiName4.ReadOnly = True
        Me.txtHyojiName4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.BackTab})
        Me.txtHyojiName4.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName4.TabIndex = 7
        Me.txtHyojiName4.TabStop = False
        Me.txtHyojiName4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHyojiName3
        '
        Me.txtHyojiName3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName3.Location = New System.Drawing.Point(110, 100)
        Me.txtHyojiName3.Name = "txtHyojiName3"
        Me.txtHyojiName3.ReadOnly = True
        Me.txtHyojiName3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.BackTab})
        Me.txtHyojiName3.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName3.TabIndex = 5
        Me.txtHyojiName3.TabStop = False
        Me.txtHyojiName3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHyojiName2
        '
        Me.txtHyojiName2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName2.Location = New System.Drawing.Point(110, 81)
        Me.txtHyojiName2.Name = "txtHyojiName2"
        Me.txtHyojiName2.ReadOnly = True
        Me.txtHyojiName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.BackTab})
        Me.txtHyojiName2.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName2.TabIndex = 3
        Me.txtHyojiName2.TabStop = False
        Me.txtHyojiName2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKamokuHojoCode10
        '
        Me.uclKamokuHojoCode10.HojoGuideData = Nothing
        Me.uclKamokuHojoCode10.HojoModified = False
        Me.uclKamokuHojoCode10.IsObeyUseSpaceHojo = False
        Me.uclKamokuHojoCode10.IsSuitochoOnlyFlg = True
        Me.uclKamokuHojoCode10.KamokuGuideData = Nothing
        Me.uclKamokuHojoCode10.KamokuModified = False
        Me.uclKamokuHojoCode10.Location = New System.Drawing.Point(16, 233)
        Me.uclKamokuHojoCode10.Name = "uclKamokuHojoCode10"
        Me.uclKamokuHojoCode10.Size = New System.Drawing.Size(96, 20)
        Me.uclKamokuHojoCode10.TabIndex = 18
        '
        'uclKamokuHojoCode9
        '
        Me.uclKamokuHojoCode9.HojoGuideData = Nothing
        Me.uclKamokuHojoCode9.HojoModified = False
        Me.uclKamokuHojoCode9.IsObeyUseSpaceHojo = False
        Me.uclKamokuHojoCode9.IsSuitochoOnlyFlg = True
        Me.uclKamokuHojoCode9.KamokuGuideData = Nothing
        Me.uclKamokuHojoCode9.KamokuModified = False
        Me.uclKamokuHojoCode9.Location = New System.Drawing.Point(16, 214)
        Me.uclKamokuHojoCode9.Name = "uclKamokuHojoCode9"
        Me.uclKamokuHojoCode9.Size = New System.Drawing.Size(96, 20)
        Me.uclKamokuHojoCode9.TabIndex = 16
        '
        'uclKamokuHojoCode8
        '
        Me.uclKamokuHojoCode8.HojoGuideData = Nothing
        Me.uclKamokuHojoCode8.HojoModified = False
        Me.uclKamokuHojoCode8.IsObeyUseSpaceHojo = False
        Me.uclKamokuHojoCode8.IsSuitochoOnlyFlg = True
        Me.uclKamokuHojoCode8.KamokuGuideData = Nothing
        Me.uclKamokuHojoCode8.KamokuModified = False
        Me.uclKamokuHojoCode8.Location = New System.Drawing.Point(16, 195)
        Me.uclKamokuHojoCode8.Name = "uclKamokuHojoCode8"
        Me.uclKamokuHojoCode8.Size = New System.Drawing.Size(96, 20)
        Me.uclKamokuHojoCode8.TabIndex = 14
        '
        'uclKamokuHojoCode7
        '
        Me.uclKamokuHojoCode7.HojoGuideData = Nothing
        Me.uclKamokuHojoCode7.HojoModified = False
        Me.uclKamokuHojoCode7.IsObeyUseSpaceHojo = False
        Me.uclKamokuHojoCode7.IsSuitochoOnlyFlg = True
        Me.uclKamokuHojoCode7.KamokuGuideData = Nothing
        Me.uclKamokuHojoCode7.KamokuModified = False
        Me.uclKamokuHojoCode7.Location = New System.Drawing.Point(16, 176)
        Me.uclKamokuHojoCode7.Name = "uclKamokuHojoCode7"
        Me.uclKamokuHojoCode7.Size = New System.Drawing.Size(96, 20)
        Me.uclKamokuHojoCode7.TabIndex = 12
        '
        'uclKamokuHojoCode6
        '
        Me.uclKamokuHojoCode6.HojoGuideData = Nothing
        Me.uclKamokuHojoCode6.HojoModified = False
        Me.uclKamokuHojoCode6.IsObeyUseSpaceHojo = False
        Me.uclKamokuHojoCode6.IsSuitochoOnlyFlg = True
        Me.uclKamokuHojoCode6.KamokuGuideData = Nothing
        Me.uclKamokuHojoCode6.KamokuModified = False
        Me.uclKamokuHojoCode6.Location = New System.Drawing.Point(16, 157)
        Me.uclKamokuHojoCode6.Name = "uclKamokuHojoCode6"
        Me.uclKamokuHojoCode6.Size = New System.Drawing.Size(96, 20)
        Me.uclKamokuHojoCode6.TabIndex = LastKamokuIndex
        '
        'uclKamokuHojoCode5
        '
        Me.uclKamokuHojoCode5.HojoGuideData = Nothing
        Me.uclKamokuHojoCode5.HojoModified = False
        Me.uclKamokuHojoCode5.IsObeyUseSpaceHojo = False
        Me.uclKamokuHojoCode5.IsSuitochoOnlyFlg = True
        Me.uclKamokuHojoCode5.KamokuGuideData = Nothing
        Me.uclKamokuHojoCode5.KamokuModified = False
        Me.uclKamokuHojoCode5.Location = New System.Drawing.Point(16, 138)
        Me.uclKamokuHojoCode5.Name = "uclKamokuHojoCode5"
        Me.uclKamokuHojoCode5.Size = New System.Drawing.Size(96, 20)
        Me.uclKamokuHojoCode5.TabIndex = 8
        '
        'uclKamokuHojoCode4
        '
        Me.uclKamokuHojoCode4.HojoGuideData = Nothing
        Me.uclKamokuHojoCode4.HojoModified = False
        Me.uclKamokuHojoCode4.IsObeyUseSpaceHojo = False
        Me.uclKamokuHojoCode4.IsSuitochoOnlyFlg = True
        Me.uclKamokuHojoCode4.KamokuGuideData = Nothing
        Me.uclKamokuHojoCode4.KamokuModified = False
        Me.uclKamokuHojoCode4.Location = New System.Drawing.Point(16, 119)
        Me.uclKamokuHojoCode4.Name = "uclKamokuHojoCode4"
        Me.uclKamokuHojoCode4.Size = New System.Drawing.Size(96, 20)
        Me.uclKamokuHojoCode4.TabIndex = 6
        '
        'uclKamokuHojoCode3
        '
        Me.uclKamokuHojoCode3.HojoGuideData = Nothing
        Me.uclKamokuHojoCode3.HojoModified = False
        Me.uclKamokuHojoCode3.IsObeyUseSpaceHojo = False
        Me.uclKamokuHojoCode3.IsSuitochoOnlyFlg = True
        Me.uclKamokuHojoCode3.KamokuGuideData = Nothing
        Me.uclKamokuHojoCode3.KamokuModified = False
        Me.uclKamokuHojoCode3.Location = New System.Drawing.Point(16, 100)
        Me.uclKamokuHojoCode3.Name = "uclKamokuHojoCode3"
        Me.uclKamokuHojoCode3.Size = New System.Drawing.Size(96, 20)
        Me.uclKamokuHojoCode3.TabIndex = 4
        '
        'uclKamokuHojoCode2
        '
        Me.uclKamokuHojoCode2.HojoGuideData = Nothing
        Me.uclKamokuHojoCode2.HojoModified = False
        Me.uclKamokuHojoCode2.IsObeyUseSpaceHojo = False
        Me.uclKamokuHojoCode2.IsSuitochoOnlyFlg = True
        Me.uclKamokuHojoCode2.KamokuGuideData = Nothing
        Me.uclKamokuHojoCode2.KamokuModified = False
        Me.uclKamokuHojoCode2.Location = New System.Drawing.Point(16, 81)
        Me.uclKamokuHojoCode2.Name = "uclKamokuHojoCode2"
        Me.uclKamokuHojoCode2.Size = New System.Drawing.Size(96, 20)
        Me.uclKamokuHojoCode2.TabIndex = 2
        '
        'gpbOutputKamoku
        '
        Me.gpbOutputKamoku.Controls.Add(Me.optOutputKamoku2)
        Me.gpbOutputKamoku.Controls.Add(Me.optOutputKamoku1)
        Me.gpbOutputKamoku.Controls.Add(Me.optOutputKamoku0)
        Me.gpbOutputKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance18.ForeColor = System.Drawing.Color.Blue
        Me.gpbOutputKamoku.HeaderAppearance = appearance18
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
        'gpbKamokuCodeShitei
        '
        Me.gpbKamokuCodeShitei.Controls.Add(Me.lblFromToKamokuCode)
        Me.gpbKamokuCodeShitei.Controls.Add(Me.uclKamokuCodeShiteiTo)
        Me.gpbKamokuCodeShitei.Controls.Add(Me.uclKamokuCodeShiteiFrom)
        Me.gpbKamokuCodeShitei.Controls.Add(Me.uclKamokuCodeShitei)
        Me.gpbKamokuCodeShitei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance21.ForeColor = System.Drawing.Color.Blue
        Me.gpbKamokuCodeShitei.HeaderAppearance = appearance21
        Me.gpbKamokuCodeShitei.Location = New System.Drawing.Point(0, 64)
        Me.gpbKamokuCodeShitei.Name = "gpbKamokuCodeShitei"
        Me.gpbKamokuCodeShitei.Size = New System.Drawing.Size(396, 56)
        Me.gpbKamokuCodeShitei.TabIndex = 1
        Me.gpbKamokuCodeShitei.Text = "指定範囲科目"
        '
        'lblFromToKamokuCode
        '
        appearance8.TextVAlignAsString = "Middle"
        Me.lblFromToKamokuCode.Appearance = appearance8
        Me.lblFromToKamokuCode.Location = New System.Drawing.Point(228, 24)
        Me.lblFromToKamokuCode.Name = "lblFromToKamokuCode"
        Me.lblFromToKamokuCode.Size = New System.Drawing.Size(20, 24)
        Me.lblFromToKamokuCode.TabIndex = 3
        Me.lblFromToKamokuCode.Text = "～"
        '
        'uclKamokuCodeShiteiTo
        '
        Me.uclKamokuCodeShiteiTo.HojoGuideData = Nothing
        Me.uclKamokuCodeShiteiTo.HojoModified = False
        Me.uclKamokuCodeShiteiTo.IsObeyUseSpaceHojo = False
        Me.uclKamokuCodeShiteiTo.IsSuitochoOnlyFlg = True
        Me.uclKamokuCodeShiteiTo.KamokuGuideData = Nothing
        Me.uclKamokuCodeShiteiTo.KamokuModified = False
        Me.uclKamokuCodeShiteiTo.Location = New System.Drawing.Point(254, 24)
        Me.uclKamokuCodeShiteiTo.Name = "uclKamokuCodeShiteiTo"
        Me.uclKamokuCodeShiteiTo.Size = New System.Drawing.Size(96, 20)
        Me.uclKamokuCodeShiteiTo.TabIndex = 2
        '
        'uclKamokuCodeShiteiFrom
        '
        Me.uclKamokuCodeShiteiFrom.HojoGuideData = Nothing
        Me.uclKamokuCodeShiteiFrom.HojoModified = False
        Me.uclKamokuCodeShiteiFrom.IsSuitochoOnlyFlg = True
        Me.uclKamokuCodeShiteiFrom.KamokuGuideData = Nothing
        Me.uclKamokuCodeShiteiFrom.KamokuModified = False
        Me.uclKamokuCodeShiteiFrom.Location = New System.Drawing.Point(124, 24)
        Me.uclKamokuCodeShiteiFrom.Name = "uclKamokuCodeShiteiFrom"
        Me.uclKamokuCodeShiteiFrom.Size = New System.Drawing.Size(96, 20)
        Me.uclKamokuCodeShiteiFrom.TabIndex = 1
        '
        'uclKamokuCodeShitei
        '
        Me.uclKamokuCodeShitei.Location = New System.Drawing.Point(12, 24)
        Me.uclKamokuCodeShitei.Name = "uclKamokuCodeShitei"
        Me.uclKamokuCodeShitei.Size = New System.Drawing.Size(108, 24)
        Me.uclKamokuCodeShitei.TabIndex = 0
        Me.uclKamokuCodeShitei.TabStop = False
        Me.uclKamokuCodeShitei.Text = "科目コード"
        '
        'pnlDuplexBackPageBreak
        '
        Me.pnlDuplexBackPageBreak.Controls.Add(Me.chkDuplexBackPageBreak)
        Me.pnlDuplexBackPageBreak.Location = New System.Drawing.Point(308, 3)
        Me.pnlDuplexBackPageBreak.Name = "pnlDuplexBackPageBreak"
        Me.pnlDuplexBackPageBreak.Size = New System.Drawing.Size(172, 22)
        Me.pnlDuplexBackPageBreak.TabIndex = 16
        '
        'chkDuplexBackPageBreak
        '
        appearance6.FontData.Name = "MS UI Gothic"
        appearance6.FontData.SizeInPoints = 11.0!
        Me.chkDuplexBackPageBreak.Appearance = appearance6
        Me.chkDuplexBackPageBreak.Checked = True
        Me.chkDuplexBackPageBreak.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDuplexBackPageBreak.Location = New System.Drawing.Point(0, 2)
        Me.chkDuplexBackPageBreak.Name = "chkDuplexBackPageBreak"
        Me.chkDuplexBackPageBreak.Size = New System.Drawing.Size(170, 19)
        Me.chkDuplexBackPageBreak.TabIndex = 14
        Me.chkDuplexBackPageBreak.Text = "裏面が別科目時は改頁"
        '
        'frmZaiGtSuitochoOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlMotocho)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Controls.Add(Me.pnlOutputKbn)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"GtSuitocho"}
        Me.HikaeVisible = False
        Me.IsDummyProgressbar = False
        Me.isManualProgressPageUp = True
        Me.IsShowMaxPage = True
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiGtSuitochoOutput"
        Me.OutputOrderDirection = Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Tate
        Me.TeishutsuVisible = False
        Me.Text = "出納帳出力"
        Me.TreeViewVisible = True
        Me.UseProgress = True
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
        Me.Controls.SetChildIndex(Me.pnlOutputKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputMonth, 0)
        Me.Controls.SetChildIndex(Me.pnlKessanShiwake, 0)
        Me.Controls.SetChildIndex(Me.pnlMotocho, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.pnlOutputKbn.ResumeLayout(False)
        Me.pnlMotocho.ResumeLayout(False)
        CType(Me.gpbJogaiShiteiKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbJogaiShiteiKamoku.ResumeLayout(False)
        CType(Me.txtHyojiName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbOutputKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOutputKamoku.ResumeLayout(False)
        CType(Me.gpbKamokuCodeShitei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKamokuCodeShitei.ResumeLayout(False)
        Me.pnlDuplexBackPageBreak.ResumeLayout(False)
        CType(Me.chkDuplexBackPageBreak, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
