<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiHjShukeiOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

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
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiHjShukeiOutput))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.dgdReportListSheet = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheet()
        Me.pnlOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.lblOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclOutputMonthColon = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKessanShiwake0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKessanShiwake1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKessanShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbOutputKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optOutputKamoku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputKamoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputKamoku0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbZandakaNashiKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optZandakaNashiKamoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optZandakaNashiKamoku0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbKamokuHanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.txtToKamokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclToKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.lblFromToKamokuHanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFromKamokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclFromKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.gpbJogaiShiteiKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.linKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKamokuCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtHyojiName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKamokuCode1 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.txtHyojiName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKamokuCode2 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.txtHyojiName3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKamokuCode3 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.txtHyojiName4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKamokuCode4 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.txtHyojiName5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKamokuCode5 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.txtHyojiName6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKamokuCode6 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.txtHyojiName7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKamokuCode7 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.txtHyojiName8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKamokuCode8 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.txtHyojiName9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKamokuCode9 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.txtHyojiName10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKamokuCode10 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.pnlOutputTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optOutputTanni1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputTanni0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclOutputTanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        CType(Me.dgdReportListSheet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOutputKbn.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        CType(Me.gpbOutputKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbOutputKamoku.SuspendLayout()
        CType(Me.gpbZandakaNashiKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbZandakaNashiKamoku.SuspendLayout()
        CType(Me.gpbKamokuHanni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKamokuHanni.SuspendLayout()
        CType(Me.txtToKamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromKamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbJogaiShiteiKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbJogaiShiteiKamoku.SuspendLayout()
        CType(Me.txtHyojiName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyojiName10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOutputTanni.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexFixGuide1
        '
        Me.JalnorexFixGuide1.FixGuideString = resources.GetString("JalnorexFixGuide1.FixGuideString")
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 67)
        Me.JalnorexPanel2.TabIndex = 11
        '
        'optExcel
        '
        Me.optExcel.Visible = True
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
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 496)
        Me.pnlPrintShurui.Visible = False
        '
        'optMultiPage
        '
        Me.optMultiPage.Enabled = True
        Me.optMultiPage.TabIndex = 5
        '
        'JalnorexGroupBox1
        '
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = Appearance1
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 525)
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
        Me.optSinglePage.TabIndex = 4
        '
        'uclFunction
        '
        Me.uclFunction.F6Enabled = False
        Me.uclFunction.SF12KeyText = "全終了"
        Me.uclFunction.SF2KeyText = "案内前進"
        Me.uclFunction.SF3KeyText = "案内後退"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'dgdReportListSheet
        '
        Me.dgdReportListSheet.AlterLineColor = True
        Me.dgdReportListSheet.Data = CType(resources.GetObject("dgdReportListSheet.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.dgdReportListSheet.EvenBackColor = System.Drawing.Color.WhiteSmoke
        Me.dgdReportListSheet.HoldBackColor = System.Drawing.Color.Empty
        Me.dgdReportListSheet.HoldForeColor = System.Drawing.Color.Empty
        Me.dgdReportListSheet.LastEnter = Jalnorex.Ixvorio.Framework.UI.JalnorexSheet.LastCellEnter.NextControl
        Me.dgdReportListSheet.Location = New System.Drawing.Point(2, 2)
        Me.dgdReportListSheet.Name = "dgdReportListSheet"
        Me.dgdReportListSheet.Size = New System.Drawing.Size(486, 46)
        Me.dgdReportListSheet.TabIndex = 0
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
        Me.optOutputKbn0.TabIndex = 6
        Me.optOutputKbn0.TabStop = True
        Me.optOutputKbn0.Text = "当期"
        '
        'optOutputKbn1
        '
        Me.optOutputKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputKbn1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputKbn1.Name = "optOutputKbn1"
        Me.optOutputKbn1.Size = New System.Drawing.Size(55, 24)
        Me.optOutputKbn1.TabIndex = 7
        Me.optOutputKbn1.Text = "翌期"
        '
        'uclOutputMonth
        '
        Me.uclOutputMonth.GuideData = Nothing
        Me.uclOutputMonth.Location = New System.Drawing.Point(132, 4)
        Me.uclOutputMonth.Modified = False
        Me.uclOutputMonth.Name = "uclOutputMonth"
        Me.uclOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclOutputMonth.TabIndex = 8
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
        'pnlKessanShiwake
        '
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake0)
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake1)
        Me.pnlKessanShiwake.Controls.Add(Me.uclKessanShiwake)
        Me.pnlKessanShiwake.Location = New System.Drawing.Point(5, 278)
        Me.pnlKessanShiwake.Name = "pnlKessanShiwake"
        Me.pnlKessanShiwake.Size = New System.Drawing.Size(480, 28)
        Me.pnlKessanShiwake.TabIndex = 5
        '
        'optKessanShiwake0
        '
        Me.optKessanShiwake0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanShiwake0.Location = New System.Drawing.Point(216, 3)
        Me.optKessanShiwake0.Name = "optKessanShiwake0"
        Me.optKessanShiwake0.Size = New System.Drawing.Size(88, 24)
        Me.optKessanShiwake0.TabIndex = 10
        Me.optKessanShiwake0.Text = "含まない"
        '
        'optKessanShiwake1
        '
        Me.optKessanShiwake1.Checked = True
        Me.optKessanShiwake1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanShiwake1.Location = New System.Drawing.Point(132, 3)
        Me.optKessanShiwake1.Name = "optKessanShiwake1"
        Me.optKessanShiwake1.Size = New System.Drawing.Size(64, 24)
        Me.optKessanShiwake1.TabIndex = 9
        Me.optKessanShiwake1.TabStop = True
        Me.optKessanShiwake1.Text = "含む"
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
        Me.gpbOutputKamoku.HeaderAppearance = Appearance1
        Me.gpbOutputKamoku.Location = New System.Drawing.Point(488, 152)
        Me.gpbOutputKamoku.Name = "gpbOutputKamoku"
        Me.gpbOutputKamoku.Size = New System.Drawing.Size(288, 56)
        Me.gpbOutputKamoku.TabIndex = 8
        Me.gpbOutputKamoku.Text = "出力する科目"
        '
        'optOutputKamoku2
        '
        Me.optOutputKamoku2.Location = New System.Drawing.Point(184, 24)
        Me.optOutputKamoku2.Name = "optOutputKamoku2"
        Me.optOutputKamoku2.Size = New System.Drawing.Size(88, 24)
        Me.optOutputKamoku2.TabIndex = 17
        Me.optOutputKamoku2.Text = "科目指定"
        '
        'optOutputKamoku1
        '
        Me.optOutputKamoku1.Location = New System.Drawing.Point(88, 24)
        Me.optOutputKamoku1.Name = "optOutputKamoku1"
        Me.optOutputKamoku1.Size = New System.Drawing.Size(88, 24)
        Me.optOutputKamoku1.TabIndex = 16
        Me.optOutputKamoku1.Text = "範囲指定"
        '
        'optOutputKamoku0
        '
        Me.optOutputKamoku0.Checked = True
        Me.optOutputKamoku0.Location = New System.Drawing.Point(16, 24)
        Me.optOutputKamoku0.Name = "optOutputKamoku0"
        Me.optOutputKamoku0.Size = New System.Drawing.Size(56, 24)
        Me.optOutputKamoku0.TabIndex = 15
        Me.optOutputKamoku0.TabStop = True
        Me.optOutputKamoku0.Text = "全て"
        '
        'gpbZandakaNashiKamoku
        '
        Me.gpbZandakaNashiKamoku.Controls.Add(Me.optZandakaNashiKamoku1)
        Me.gpbZandakaNashiKamoku.Controls.Add(Me.optZandakaNashiKamoku0)
        Me.gpbZandakaNashiKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbZandakaNashiKamoku.HeaderAppearance = Appearance2
        Me.gpbZandakaNashiKamoku.Location = New System.Drawing.Point(5, 346)
        Me.gpbZandakaNashiKamoku.Name = "gpbZandakaNashiKamoku"
        Me.gpbZandakaNashiKamoku.Size = New System.Drawing.Size(224, 56)
        Me.gpbZandakaNashiKamoku.TabIndex = 7
        Me.gpbZandakaNashiKamoku.Text = "残高のない科目"
        '
        'optZandakaNashiKamoku1
        '
        Me.optZandakaNashiKamoku1.Checked = True
        Me.optZandakaNashiKamoku1.Location = New System.Drawing.Point(16, 24)
        Me.optZandakaNashiKamoku1.Name = "optZandakaNashiKamoku1"
        Me.optZandakaNashiKamoku1.Size = New System.Drawing.Size(93, 24)
        Me.optZandakaNashiKamoku1.TabIndex = 14
        Me.optZandakaNashiKamoku1.TabStop = True
        Me.optZandakaNashiKamoku1.Text = "出力しない"
        '
        'optZandakaNashiKamoku0
        '
        Me.optZandakaNashiKamoku0.Location = New System.Drawing.Point(112, 24)
        Me.optZandakaNashiKamoku0.Name = "optZandakaNashiKamoku0"
        Me.optZandakaNashiKamoku0.Size = New System.Drawing.Size(80, 24)
        Me.optZandakaNashiKamoku0.TabIndex = 13
        Me.optZandakaNashiKamoku0.TabStop = True
        Me.optZandakaNashiKamoku0.Text = "出力する"
        '
        'gpbKamokuHanni
        '
        Me.gpbKamokuHanni.Controls.Add(Me.txtToKamokuName)
        Me.gpbKamokuHanni.Controls.Add(Me.uclToKamokuCode)
        Me.gpbKamokuHanni.Controls.Add(Me.lblFromToKamokuHanni)
        Me.gpbKamokuHanni.Controls.Add(Me.txtFromKamokuName)
        Me.gpbKamokuHanni.Controls.Add(Me.uclFromKamokuCode)
        Me.gpbKamokuHanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbKamokuHanni.HeaderAppearance = Appearance3
        Me.gpbKamokuHanni.Location = New System.Drawing.Point(488, 216)
        Me.gpbKamokuHanni.Name = "gpbKamokuHanni"
        Me.gpbKamokuHanni.Size = New System.Drawing.Size(408, 56)
        Me.gpbKamokuHanni.TabIndex = 9
        Me.gpbKamokuHanni.Text = "科目範囲"
        '
        'txtToKamokuName
        '
        Me.txtToKamokuName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToKamokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToKamokuName.Enabled = False
        Me.txtToKamokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToKamokuName.Location = New System.Drawing.Point(255, 24)
        Me.txtToKamokuName.Name = "txtToKamokuName"
        Me.txtToKamokuName.ReadOnly = True
        Me.txtToKamokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToKamokuName.Size = New System.Drawing.Size(136, 20)
        Me.txtToKamokuName.TabIndex = 24
        Me.txtToKamokuName.TabStop = False
        Me.txtToKamokuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclToKamokuCode
        '
        Me.uclToKamokuCode.Enabled = False
        Me.uclToKamokuCode.GuideData = Nothing
        Me.uclToKamokuCode.IsUseHojoOnlyFlg = True
        Me.uclToKamokuCode.Location = New System.Drawing.Point(216, 24)
        Me.uclToKamokuCode.Modified = False
        Me.uclToKamokuCode.Name = "uclToKamokuCode"
        Me.uclToKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToKamokuCode.TabIndex = 19
        '
        'lblFromToKamokuHanni
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblFromToKamokuHanni.Appearance = Appearance4
        Me.lblFromToKamokuHanni.Location = New System.Drawing.Point(194, 24)
        Me.lblFromToKamokuHanni.Name = "lblFromToKamokuHanni"
        Me.lblFromToKamokuHanni.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToKamokuHanni.TabIndex = 22
        Me.lblFromToKamokuHanni.Text = "～"
        '
        'txtFromKamokuName
        '
        Me.txtFromKamokuName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromKamokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromKamokuName.Enabled = False
        Me.txtFromKamokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromKamokuName.Location = New System.Drawing.Point(55, 24)
        Me.txtFromKamokuName.Name = "txtFromKamokuName"
        Me.txtFromKamokuName.ReadOnly = True
        Me.txtFromKamokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromKamokuName.Size = New System.Drawing.Size(136, 20)
        Me.txtFromKamokuName.TabIndex = 21
        Me.txtFromKamokuName.TabStop = False
        Me.txtFromKamokuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclFromKamokuCode
        '
        Me.uclFromKamokuCode.Enabled = False
        Me.uclFromKamokuCode.GuideData = Nothing
        Me.uclFromKamokuCode.IsUseHojoOnlyFlg = True
        Me.uclFromKamokuCode.Location = New System.Drawing.Point(16, 24)
        Me.uclFromKamokuCode.Modified = False
        Me.uclFromKamokuCode.Name = "uclFromKamokuCode"
        Me.uclFromKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromKamokuCode.TabIndex = 18
        '
        'gpbJogaiShiteiKamoku
        '
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.linKamoku)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.lblHyojiName)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.lblKamokuCode)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName1)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuCode1)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName2)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuCode2)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName3)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuCode3)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName4)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuCode4)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName5)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuCode5)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName6)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuCode6)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName7)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuCode7)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName8)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuCode8)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName9)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuCode9)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.txtHyojiName10)
        Me.gpbJogaiShiteiKamoku.Controls.Add(Me.uclKamokuCode10)
        Me.gpbJogaiShiteiKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbJogaiShiteiKamoku.HeaderAppearance = Appearance5
        Me.gpbJogaiShiteiKamoku.Location = New System.Drawing.Point(688, 280)
        Me.gpbJogaiShiteiKamoku.Name = "gpbJogaiShiteiKamoku"
        Me.gpbJogaiShiteiKamoku.Size = New System.Drawing.Size(208, 248)
        Me.gpbJogaiShiteiKamoku.TabIndex = 10
        Me.gpbJogaiShiteiKamoku.Text = "除外科目"
        '
        'linKamoku
        '
        Me.linKamoku.LineColor = System.Drawing.SystemColors.ControlDark
        Me.linKamoku.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linKamoku.Location = New System.Drawing.Point(55, 25)
        Me.linKamoku.Name = "linKamoku"
        Me.linKamoku.Size = New System.Drawing.Size(1, 18)
        Me.linKamoku.TabIndex = 148
        Me.linKamoku.TabStop = False
        '
        'lblHyojiName
        '
        Appearance6.BackColor = System.Drawing.SystemColors.Control
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblHyojiName.Appearance = Appearance6
        Me.lblHyojiName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHyojiName.Location = New System.Drawing.Point(55, 24)
        Me.lblHyojiName.Name = "lblHyojiName"
        Me.lblHyojiName.Size = New System.Drawing.Size(136, 20)
        Me.lblHyojiName.TabIndex = 139
        Me.lblHyojiName.Text = "勘定科目名称"
        '
        'lblKamokuCode
        '
        Appearance7.BackColor = System.Drawing.SystemColors.Control
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKamokuCode.Appearance = Appearance7
        Me.lblKamokuCode.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKamokuCode.Location = New System.Drawing.Point(16, 24)
        Me.lblKamokuCode.Name = "lblKamokuCode"
        Me.lblKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.lblKamokuCode.TabIndex = 137
        Me.lblKamokuCode.Text = "ｺｰﾄﾞ"
        '
        'txtHyojiName1
        '
        Me.txtHyojiName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName1.Location = New System.Drawing.Point(55, 43)
        Me.txtHyojiName1.Name = "txtHyojiName1"
        Me.txtHyojiName1.ReadOnly = True
        Me.txtHyojiName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHyojiName1.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName1.TabIndex = 141
        Me.txtHyojiName1.TabStop = False
        Me.txtHyojiName1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKamokuCode1
        '
        Me.uclKamokuCode1.GuideData = Nothing
        Me.uclKamokuCode1.IsUseHojoOnlyFlg = True
        Me.uclKamokuCode1.Location = New System.Drawing.Point(16, 43)
        Me.uclKamokuCode1.Modified = False
        Me.uclKamokuCode1.Name = "uclKamokuCode1"
        Me.uclKamokuCode1.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCode1.TabIndex = 20
        '
        'txtHyojiName2
        '
        Me.txtHyojiName2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName2.Location = New System.Drawing.Point(55, 62)
        Me.txtHyojiName2.Name = "txtHyojiName2"
        Me.txtHyojiName2.ReadOnly = True
        Me.txtHyojiName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHyojiName2.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName2.TabIndex = 138
        Me.txtHyojiName2.TabStop = False
        Me.txtHyojiName2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKamokuCode2
        '
        Me.uclKamokuCode2.Enabled = False
        Me.uclKamokuCode2.GuideData = Nothing
        Me.uclKamokuCode2.IsUseHojoOnlyFlg = True
        Me.uclKamokuCode2.Location = New System.Drawing.Point(16, 62)
        Me.uclKamokuCode2.Modified = False
        Me.uclKamokuCode2.Name = "uclKamokuCode2"
        Me.uclKamokuCode2.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCode2.TabIndex = 21
        '
        'txtHyojiName3
        '
        Me.txtHyojiName3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName3.Location = New System.Drawing.Point(55, 81)
        Me.txtHyojiName3.Name = "txtHyojiName3"
        Me.txtHyojiName3.ReadOnly = True
        Me.txtHyojiName3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHyojiName3.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName3.TabIndex = 136
        Me.txtHyojiName3.TabStop = False
        Me.txtHyojiName3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKamokuCode3
        '
        Me.uclKamokuCode3.Enabled = False
        Me.uclKamokuCode3.GuideData = Nothing
        Me.uclKamokuCode3.IsUseHojoOnlyFlg = True
        Me.uclKamokuCode3.Location = New System.Drawing.Point(16, 81)
        Me.uclKamokuCode3.Modified = False
        Me.uclKamokuCode3.Name = "uclKamokuCode3"
        Me.uclKamokuCode3.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCode3.TabIndex = 22
        '
        'txtHyojiName4
        '
        Me.txtHyojiName4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName4.Location = New System.Drawing.Point(55, 100)
        Me.txtHyojiName4.Name = "txtHyojiName4"
        Me.txtHyojiName4.ReadOnly = True
        Me.txtHyojiName4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHyojiName4.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName4.TabIndex = 142
        Me.txtHyojiName4.TabStop = False
        Me.txtHyojiName4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKamokuCode4
        '
        Me.uclKamokuCode4.Enabled = False
        Me.uclKamokuCode4.GuideData = Nothing
        Me.uclKamokuCode4.IsUseHojoOnlyFlg = True
        Me.uclKamokuCode4.Location = New System.Drawing.Point(16, 100)
        Me.uclKamokuCode4.Modified = False
        Me.uclKamokuCode4.Name = "uclKamokuCode4"
        Me.uclKamokuCode4.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCode4.TabIndex = 23
        '
        'txtHyojiName5
        '
        Me.txtHyojiName5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName5.Location = New System.Drawing.Point(55, 119)
        Me.txtHyojiName5.Name = "txtHyojiName5"
        Me.txtHyojiName5.ReadOnly = True
        Me.txtHyojiName5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHyojiName5.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName5.TabIndex = 140
        Me.txtHyojiName5.TabStop = False
        Me.txtHyojiName5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKamokuCode5
        '
        Me.uclKamokuCode5.Enabled = False
        Me.uclKamokuCode5.GuideData = Nothing
        Me.uclKamokuCode5.IsUseHojoOnlyFlg = True
        Me.uclKamokuCode5.Location = New System.Drawing.Point(16, 119)
        Me.uclKamokuCode5.Modified = False
        Me.uclKamokuCode5.Name = "uclKamokuCode5"
        Me.uclKamokuCode5.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCode5.TabIndex = 24
        '
        'txtHyojiName6
        '
        Me.txtHyojiName6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName6.Location = New System.Drawing.Point(55, 138)
        Me.txtHyojiName6.Name = "txtHyojiName6"
        Me.txtHyojiName6.ReadOnly = True
        Me.txtHyojiName6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHyojiName6.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName6.TabIndex = 152
        Me.txtHyojiName6.TabStop = False
        Me.txtHyojiName6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKamokuCode6
        '
        Me.uclKamokuCode6.Enabled = False
        Me.uclKamokuCode6.GuideData = Nothing
        Me.uclKamokuCode6.IsUseHojoOnlyFlg = True
        Me.uclKamokuCode6.Location = New System.Drawing.Point(16, 138)
        Me.uclKamokuCode6.Modified = False
        Me.uclKamokuCode6.Name = "uclKamokuCode6"
        Me.uclKamokuCode6.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCode6.TabIndex = 25
        '
        'txtHyojiName7
        '
        Me.txtHyojiName7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName7.Location = New System.Drawing.Point(55, 157)
        Me.txtHyojiName7.Name = "txtHyojiName7"
        Me.txtHyojiName7.ReadOnly = True
        Me.txtHyojiName7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHyojiName7.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName7.TabIndex = 150
        Me.txtHyojiName7.TabStop = False
        Me.txtHyojiName7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKamokuCode7
        '
        Me.uclKamokuCode7.Enabled = False
        Me.uclKamokuCode7.GuideData = Nothing
        Me.uclKamokuCode7.IsUseHojoOnlyFlg = True
        Me.uclKamokuCode7.Location = New System.Drawing.Point(16, 157)
        Me.uclKamokuCode7.Modified = False
        Me.uclKamokuCode7.Name = "uclKamokuCode7"
        Me.uclKamokuCode7.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCode7.TabIndex = 26
        '
        'txtHyojiName8
        '
        Me.txtHyojiName8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName8.Location = New System.Drawing.Point(55, 176)
        Me.txtHyojiName8.Name = "txtHyojiName8"
        Me.txtHyojiName8.ReadOnly = True
        Me.txtHyojiName8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHyojiName8.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName8.TabIndex = 149
        Me.txtHyojiName8.TabStop = False
        Me.txtHyojiName8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKamokuCode8
        '
        Me.uclKamokuCode8.Enabled = False
        Me.uclKamokuCode8.GuideData = Nothing
        Me.uclKamokuCode8.IsUseHojoOnlyFlg = True
        Me.uclKamokuCode8.Location = New System.Drawing.Point(16, 176)
        Me.uclKamokuCode8.Modified = False
        Me.uclKamokuCode8.Name = "uclKamokuCode8"
        Me.uclKamokuCode8.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCode8.TabIndex = 27
        '
        'txtHyojiName9
        '
        Me.txtHyojiName9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName9.Location = New System.Drawing.Point(55, 195)
        Me.txtHyojiName9.Name = "txtHyojiName9"
        Me.txtHyojiName9.ReadOnly = True
        Me.txtHyojiName9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHyojiName9.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName9.TabIndex = 153
        Me.txtHyojiName9.TabStop = False
        Me.txtHyojiName9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKamokuCode9
        '
        Me.uclKamokuCode9.Enabled = False
        Me.uclKamokuCode9.GuideData = Nothing
        Me.uclKamokuCode9.IsUseHojoOnlyFlg = True
        Me.uclKamokuCode9.Location = New System.Drawing.Point(16, 195)
        Me.uclKamokuCode9.Modified = False
        Me.uclKamokuCode9.Name = "uclKamokuCode9"
        Me.uclKamokuCode9.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCode9.TabIndex = 28
        '
        'txtHyojiName10
        '
        Me.txtHyojiName10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName10.Location = New System.Drawing.Point(55, 214)
        Me.txtHyojiName10.Name = "txtHyojiName10"
        Me.txtHyojiName10.ReadOnly = True
        Me.txtHyojiName10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHyojiName10.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName10.TabIndex = 151
        Me.txtHyojiName10.TabStop = False
        Me.txtHyojiName10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKamokuCode10
        '
        Me.uclKamokuCode10.Enabled = False
        Me.uclKamokuCode10.GuideData = Nothing
        Me.uclKamokuCode10.IsUseHojoOnlyFlg = True
        Me.uclKamokuCode10.Location = New System.Drawing.Point(16, 214)
        Me.uclKamokuCode10.Modified = False
        Me.uclKamokuCode10.Name = "uclKamokuCode10"
        Me.uclKamokuCode10.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCode10.TabIndex = 29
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
        Me.optOutputTanni1.TabIndex = 12
        Me.optOutputTanni1.Text = "千円"
        '
        'optOutputTanni0
        '
        Me.optOutputTanni0.Checked = True
        Me.optOutputTanni0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputTanni0.Name = "optOutputTanni0"
        Me.optOutputTanni0.Size = New System.Drawing.Size(36, 24)
        Me.optOutputTanni0.TabIndex = 11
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
        'frmZaiHjShukeiOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlOutputTanni)
        Me.Controls.Add(Me.gpbJogaiShiteiKamoku)
        Me.Controls.Add(Me.gpbKamokuHanni)
        Me.Controls.Add(Me.gpbZandakaNashiKamoku)
        Me.Controls.Add(Me.gpbOutputKamoku)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Controls.Add(Me.pnlOutputKbn)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {HjShukei}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiHjShukeiOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Descending
        Me.TeishutsuVisible = False
        Me.Text = "補助集計表出力"
        Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputMonth, 0)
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
        Me.Controls.SetChildIndex(Me.pnlKessanShiwake, 0)
        Me.Controls.SetChildIndex(Me.gpbOutputKamoku, 0)
        Me.Controls.SetChildIndex(Me.gpbZandakaNashiKamoku, 0)
        Me.Controls.SetChildIndex(Me.gpbKamokuHanni, 0)
        Me.Controls.SetChildIndex(Me.gpbJogaiShiteiKamoku, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputTanni, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        CType(Me.dgdReportListSheet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOutputKbn.ResumeLayout(False)
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        CType(Me.gpbOutputKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOutputKamoku.ResumeLayout(False)
        CType(Me.gpbZandakaNashiKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbZandakaNashiKamoku.ResumeLayout(False)
        CType(Me.gpbKamokuHanni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKamokuHanni.ResumeLayout(False)
        CType(Me.txtToKamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromKamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbJogaiShiteiKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbJogaiShiteiKamoku.ResumeLayout(False)
        CType(Me.txtHyojiName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOutputTanni.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dgdReportListBook As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents dgdReportListSheet As Jalnorex.Ixvorio.Framework.UI.JalnorexSheet
    Friend WithEvents pnlOutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents lblOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclOutputMonthColon As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKessanShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKessanShiwake0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKessanShiwake As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbOutputKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optOutputKamoku2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKamoku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKamoku0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbKamokuHanni As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents uclFromKamokuCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents lblFromToKamokuHanni As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclToKamokuCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents gpbJogaiShiteiKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents linKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblHyojiName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKamokuCode As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtHyojiName10 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode10 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtHyojiName9 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode9 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtHyojiName8 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode8 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtHyojiName7 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode7 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtHyojiName6 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode6 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtHyojiName5 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode5 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtHyojiName4 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode4 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtHyojiName3 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode3 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtHyojiName2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode2 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtHyojiName1 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode1 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtToKamokuName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtFromKamokuName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents pnlOutputTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optOutputTanni1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputTanni0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputTanni As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbZandakaNashiKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optZandakaNashiKamoku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optZandakaNashiKamoku0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
End Class
