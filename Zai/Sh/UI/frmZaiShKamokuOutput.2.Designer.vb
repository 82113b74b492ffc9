Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmZaiShKamokuOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    ' メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    ' Windows フォーム デザイナーを使用して変更できます。  
    ' コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim gpbOutputKamoku_HeaderAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim gpbKamokuHanni_HeaderAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFromToKamokuHanni_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim gpbJogaiShiteiKamoku_HeaderAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblHyojiName_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKamokuCode_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclToOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.uclFromOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.lblToOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFromOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optKessanShiwake1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKessanShiwake0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclKessanShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlKazeiShiireDenpyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optKazeiShiireDenpyo0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclKazeiShiireDenpyo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optKazeiShiireDenpyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlOutputJigyoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.cboOutputJigyoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.uclOutputJigyoKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.gpbOutputKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optOutputKamoku0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optOutputKamoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optOutputKamoku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbKamokuHanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.txtToKamokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtFromKamokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclToKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.uclFromKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.lblFromToKamokuHanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.gpbJogaiShiteiKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.linKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKamokuCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtHyojiName10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclKamokuCode10 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.txtHyojiName9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclKamokuCode9 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.txtHyojiName8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclKamokuCode8 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.txtHyojiName7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclKamokuCode7 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.txtHyojiName6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclKamokuCode6 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.txtHyojiName5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclKamokuCode5 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.txtHyojiName4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclKamokuCode4 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.txtHyojiName3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclKamokuCode3 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.txtHyojiName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclKamokuCode2 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.txtHyojiName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclKamokuCode1 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlOutputKbn.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        Me.pnlKazeiShiireDenpyo.SuspendLayout()
        Me.pnlOutputJigyoKbn.SuspendLayout()
        CType(Me.cboOutputJigyoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbOutputKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbOutputKamoku.SuspendLayout()
        CType(Me.gpbKamokuHanni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKamokuHanni.SuspendLayout()
        CType(Me.txtToKamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromKamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 64)
        Me.JalnorexPanel2.TabIndex = 13
        Me.JalnorexPanel2.TabStop = True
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
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 523)
        Me.pnlPrintShurui.Visible = False
        '
        'optSimplex
        '
        Me.optSimplex.TabStop = False
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(4, 490)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        '
        'optSinglePage
        '
        Me.optSinglePage.TabIndex = 1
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
        Me.pnlOutputKbn.Controls.Add(Me.uclOutputKbn)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn0)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn1)
        Me.pnlOutputKbn.Location = New System.Drawing.Point(5, 210)
        Me.pnlOutputKbn.Name = "pnlOutputKbn"
        Me.pnlOutputKbn.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputKbn.TabIndex = 5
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
        Me.optOutputKbn0.TabIndex = 0
        Me.optOutputKbn0.TabStop = True
        Me.optOutputKbn0.Text = "当期"
        '
        'optOutputKbn1
        '
        Me.optOutputKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputKbn1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputKbn1.Name = "optOutputKbn1"
        Me.optOutputKbn1.Size = New System.Drawing.Size(55, 24)
        Me.optOutputKbn1.TabIndex = 1
        Me.optOutputKbn1.Text = "翌期"
        '
        'pnlOutputMonth
        '
        Me.pnlOutputMonth.Controls.Add(Me.uclToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclFromOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblFromTo)
        Me.pnlOutputMonth.Controls.Add(Me.lblFromOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputMonth)
        Me.pnlOutputMonth.Location = New System.Drawing.Point(5, 244)
        Me.pnlOutputMonth.Name = "pnlOutputMonth"
        Me.pnlOutputMonth.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputMonth.TabIndex = 6
        '
        'uclToOutputMonth
        '
        Me.uclToOutputMonth.GuideData = Nothing
        Me.uclToOutputMonth.Location = New System.Drawing.Point(216, 4)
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
        Me.uclFromOutputMonth.Location = New System.Drawing.Point(132, 4)
        Me.uclFromOutputMonth.Modified = False
        Me.uclFromOutputMonth.Name = "uclFromOutputMonth"
        Me.uclFromOutputMonth.ShiwakeStartCheck = True
        Me.uclFromOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclFromOutputMonth.TabIndex = 0
        Me.uclFromOutputMonth.Value = Nothing
        '
        'lblToOutputMonth
        '
        Me.lblToOutputMonth.Location = New System.Drawing.Point(246, 6)
        Me.lblToOutputMonth.Name = "lblToOutputMonth"
        Me.lblToOutputMonth.Size = New System.Drawing.Size(24, 14)
        Me.lblToOutputMonth.TabIndex = 5
        Me.lblToOutputMonth.Text = "月"
        '
        'lblFromTo
        '
        Me.lblFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromTo.Location = New System.Drawing.Point(187, 6)
        Me.lblFromTo.Name = "lblFromTo"
        Me.lblFromTo.Size = New System.Drawing.Size(24, 20)
        Me.lblFromTo.TabIndex = 3
        Me.lblFromTo.Text = "～"
        '
        'lblFromOutputMonth
        '
        Me.lblFromOutputMonth.Location = New System.Drawing.Point(162, 6)
        Me.lblFromOutputMonth.Name = "lblFromOutputMonth"
        Me.lblFromOutputMonth.Size = New System.Drawing.Size(24, 16)
        Me.lblFromOutputMonth.TabIndex = 2
        Me.lblFromOutputMonth.Text = "月"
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
        Me.pnlKessanShiwake.Location = New System.Drawing.Point(5, 278)
        Me.pnlKessanShiwake.Name = "pnlKessanShiwake"
        Me.pnlKessanShiwake.Size = New System.Drawing.Size(480, 28)
        Me.pnlKessanShiwake.TabIndex = 7
        '
        'optKessanShiwake1
        '
        Me.optKessanShiwake1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanShiwake1.Location = New System.Drawing.Point(216, 3)
        Me.optKessanShiwake1.Name = "optKessanShiwake1"
        Me.optKessanShiwake1.Size = New System.Drawing.Size(88, 24)
        Me.optKessanShiwake1.TabIndex = 1
        Me.optKessanShiwake1.Text = "含まない"
        '
        'optKessanShiwake0
        '
        Me.optKessanShiwake0.Checked = True
        Me.optKessanShiwake0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanShiwake0.Location = New System.Drawing.Point(132, 3)
        Me.optKessanShiwake0.Name = "optKessanShiwake0"
        Me.optKessanShiwake0.Size = New System.Drawing.Size(64, 24)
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
        'pnlKazeiShiireDenpyo
        '
        Me.pnlKazeiShiireDenpyo.Controls.Add(Me.optKazeiShiireDenpyo0)
        Me.pnlKazeiShiireDenpyo.Controls.Add(Me.uclKazeiShiireDenpyo)
        Me.pnlKazeiShiireDenpyo.Controls.Add(Me.optKazeiShiireDenpyo1)
        Me.pnlKazeiShiireDenpyo.Location = New System.Drawing.Point(5, 312)
        Me.pnlKazeiShiireDenpyo.Name = "pnlKazeiShiireDenpyo"
        Me.pnlKazeiShiireDenpyo.Size = New System.Drawing.Size(480, 28)
        Me.pnlKazeiShiireDenpyo.TabIndex = 8
        '
        'optKazeiShiireDenpyo0
        '
        Me.optKazeiShiireDenpyo0.Checked = True
        Me.optKazeiShiireDenpyo0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKazeiShiireDenpyo0.Location = New System.Drawing.Point(132, 3)
        Me.optKazeiShiireDenpyo0.Name = "optKazeiShiireDenpyo0"
        Me.optKazeiShiireDenpyo0.Size = New System.Drawing.Size(94, 24)
        Me.optKazeiShiireDenpyo0.TabIndex = 0
        Me.optKazeiShiireDenpyo0.TabStop = True
        Me.optKazeiShiireDenpyo0.Text = "全て出力"
        '
        'uclKazeiShiireDenpyo
        '
        Me.uclKazeiShiireDenpyo.Location = New System.Drawing.Point(4, 3)
        Me.uclKazeiShiireDenpyo.Name = "uclKazeiShiireDenpyo"
        Me.uclKazeiShiireDenpyo.Size = New System.Drawing.Size(125, 24)
        Me.uclKazeiShiireDenpyo.TabIndex = 0
        Me.uclKazeiShiireDenpyo.TabStop = False
        Me.uclKazeiShiireDenpyo.Text = "出力対象伝票"
        '
        'optKazeiShiireDenpyo1
        '
        Me.optKazeiShiireDenpyo1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKazeiShiireDenpyo1.Location = New System.Drawing.Point(246, 3)
        Me.optKazeiShiireDenpyo1.Name = "optKazeiShiireDenpyo1"
        Me.optKazeiShiireDenpyo1.Size = New System.Drawing.Size(193, 24)
        Me.optKazeiShiireDenpyo1.TabIndex = 1
        Me.optKazeiShiireDenpyo1.Text = "課税仕入伝票のみ出力"
        '
        'pnlOutputJigyoKbn
        '
        Me.pnlOutputJigyoKbn.Controls.Add(Me.cboOutputJigyoKbn)
        Me.pnlOutputJigyoKbn.Controls.Add(Me.uclOutputJigyoKbn)
        Me.pnlOutputJigyoKbn.Location = New System.Drawing.Point(5, 346)
        Me.pnlOutputJigyoKbn.Name = "pnlOutputJigyoKbn"
        Me.pnlOutputJigyoKbn.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputJigyoKbn.TabIndex = 9
        '
        'cboOutputJigyoKbn
        '
        Me.cboOutputJigyoKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.cboOutputJigyoKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOutputJigyoKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboOutputJigyoKbn.Location = New System.Drawing.Point(132, 4)
        Me.cboOutputJigyoKbn.Name = "cboOutputJigyoKbn"
        Me.cboOutputJigyoKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.cboOutputJigyoKbn.Size = New System.Drawing.Size(299, 20)
        Me.cboOutputJigyoKbn.TabIndex = 0
        Me.cboOutputJigyoKbn.Value = ""
        '
        'uclOutputJigyoKbn
        '
        Me.uclOutputJigyoKbn.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputJigyoKbn.Name = "uclOutputJigyoKbn"
        Me.uclOutputJigyoKbn.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputJigyoKbn.TabIndex = 0
        Me.uclOutputJigyoKbn.TabStop = False
        Me.uclOutputJigyoKbn.Text = "出力事業区分"
        '
        'gpbOutputKamoku
        '
        Me.gpbOutputKamoku.Controls.Add(Me.optOutputKamoku0)
        Me.gpbOutputKamoku.Controls.Add(Me.optOutputKamoku1)
        Me.gpbOutputKamoku.Controls.Add(Me.optOutputKamoku2)
        Me.gpbOutputKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        gpbOutputKamoku_HeaderAppearance.ForeColor = System.Drawing.Color.Blue
        Me.gpbOutputKamoku.HeaderAppearance = gpbOutputKamoku_HeaderAppearance
        Me.gpbOutputKamoku.Location = New System.Drawing.Point(488, 152)
        Me.gpbOutputKamoku.Name = "gpbOutputKamoku"
        Me.gpbOutputKamoku.Size = New System.Drawing.Size(288, 53)
        Me.gpbOutputKamoku.TabIndex = Me.JigyoKbnAll
        Me.gpbOutputKamoku.Text = "出力する科目"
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
        'optOutputKamoku1
        '
        Me.optOutputKamoku1.Location = New System.Drawing.Point(88, 24)
        Me.optOutputKamoku1.Name = "optOutputKamoku1"
        Me.optOutputKamoku1.Size = New System.Drawing.Size(88, 24)
        Me.optOutputKamoku1.TabIndex = 1
        Me.optOutputKamoku1.Text = "範囲指定"
        '
        'optOutputKamoku2
        '
        Me.optOutputKamoku2.Location = New System.Drawing.Point(184, 24)
        Me.optOutputKamoku2.Name = "optOutputKamoku2"
        Me.optOutputKamoku2.Size = New System.Drawing.Size(88, 24)
        Me.optOutputKamoku2.TabIndex = 2
        Me.optOutputKamoku2.Text = "科目指定"
        '
        'gpbKamokuHanni
        '
        Me.gpbKamokuHanni.Controls.Add(Me.txtToKamokuName)
        Me.gpbKamokuHanni.Controls.Add(Me.txtFromKamokuName)
        Me.gpbKamokuHanni.Controls.Add(Me.uclToKamokuCode)
        Me.gpbKamokuHanni.Controls.Add(Me.uclFromKamokuCode)
        Me.gpbKamokuHanni.Controls.Add(Me.lblFromToKamokuHanni)
        Me.gpbKamokuHanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        gpbKamokuHanni_HeaderAppearance.ForeColor = System.Drawing.Color.Blue
        Me.gpbKamokuHanni.HeaderAppearance = gpbKamokuHanni_HeaderAppearance
        Me.gpbKamokuHanni.Location = New System.Drawing.Point(488, 216)
        Me.gpbKamokuHanni.Name = "gpbKamokuHanni"
        Me.gpbKamokuHanni.Size = New System.Drawing.Size(408, 56)
        Me.gpbKamokuHanni.TabIndex = 11
        Me.gpbKamokuHanni.Text = "科目範囲"
        '
        'txtToKamokuName
        '
        Me.txtToKamokuName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToKamokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtToKamokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToKamokuName.Location = New System.Drawing.Point(255, 24)
        Me.txtToKamokuName.Name = "txtToKamokuName"
        Me.txtToKamokuName.ReadOnly = True
        Me.txtToKamokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtToKamokuName.Size = New System.Drawing.Size(136, 20)
        Me.txtToKamokuName.TabIndex = 3
        Me.txtToKamokuName.TabStop = False
        Me.txtToKamokuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtFromKamokuName
        '
        Me.txtFromKamokuName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromKamokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFromKamokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromKamokuName.Location = New System.Drawing.Point(55, 24)
        Me.txtFromKamokuName.Name = "txtFromKamokuName"
        Me.txtFromKamokuName.ReadOnly = True
        Me.txtFromKamokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtFromKamokuName.Size = New System.Drawing.Size(136, 20)
        Me.txtFromKamokuName.TabIndex = 1
        Me.txtFromKamokuName.TabStop = False
        Me.txtFromKamokuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclToKamokuCode
        '
        Me.uclToKamokuCode.GuideData = Nothing
        Me.uclToKamokuCode.Location = New System.Drawing.Point(216, 24)
        Me.uclToKamokuCode.Modified = False
        Me.uclToKamokuCode.Name = "uclToKamokuCode"
        Me.uclToKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToKamokuCode.TabIndex = 2
        '
        'uclFromKamokuCode
        '
        Me.uclFromKamokuCode.GuideData = Nothing
        Me.uclFromKamokuCode.Location = New System.Drawing.Point(16, 24)
        Me.uclFromKamokuCode.Modified = False
        Me.uclFromKamokuCode.Name = "uclFromKamokuCode"
        Me.uclFromKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromKamokuCode.TabIndex = 0
        '
        'lblFromToKamokuHanni
        '
        lblFromToKamokuHanni_Appearance.TextVAlignAsString = "Middle"
        Me.lblFromToKamokuHanni.Appearance = lblFromToKamokuHanni_Appearance
        Me.lblFromToKamokuHanni.Location = New System.Drawing.Point(194, 24)
        Me.lblFromToKamokuHanni.Name = "lblFromToKamokuHanni"
        Me.lblFromToKamokuHanni.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToKamokuHanni.TabIndex = 4
        Me.lblFromToKamokuHanni.Text = "～"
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
        gpbJogaiShiteiKamoku_HeaderAppearance.ForeColor = System.Drawing.Color.Blue
        Me.gpbJogaiShiteiKamoku.HeaderAppearance = gpbJogaiShiteiKamoku_HeaderAppearance
        Me.gpbJogaiShiteiKamoku.Location = New System.Drawing.Point(688, 280)
        Me.gpbJogaiShiteiKamoku.Name = "gpbJogaiShiteiKamoku"
        Me.gpbJogaiShiteiKamoku.Size = New System.Drawing.Size(208, 248)
        Me.gpbJogaiShiteiKamoku.TabIndex = 12
        Me.gpbJogaiShiteiKamoku.Text = Me.JogaiKamoku
        '
        'linKamoku
        '
        Me.linKamoku.LineColor = System.Drawing.SystemColors.ControlDark
        Me.linKamoku.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.CenterLine
        Me.linKamoku.Location = New System.Drawing.Point(55, 25)
        Me.linKamoku.Name = "linKamoku"
        Me.linKamoku.Size = New System.Drawing.Size(1, 18)
        Me.linKamoku.TabIndex = 148
        Me.linKamoku.TabStop = False
        '
        'lblHyojiName
        '
        lblHyojiName_Appearance.BackColor = System.Drawing.SystemColors.Control
        lblHyojiName_Appearance.TextHAlignAsString = "Center"
        lblHyojiName_Appearance.TextVAlignAsString = "Middle"
        Me.lblHyojiName.Appearance = lblHyojiName_Appearance
        Me.lblHyojiName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHyojiName.Location = New System.Drawing.Point(55, 24)
        Me.lblHyojiName.Name = "lblHyojiName"
        Me.lblHyojiName.Size = New System.Drawing.Size(136, 20)
        Me.lblHyojiName.TabIndex = 139
        Me.lblHyojiName.Text = "勘定科目名称"
        '
        'lblKamokuCode
        '
        lblKamokuCode_Appearance.BackColor = System.Drawing.SystemColors.Control
        lblKamokuCode_Appearance.TextHAlignAsString = "Center"
        lblKamokuCode_Appearance.TextVAlignAsString = "Middle"
        Me.lblKamokuCode.Appearance = lblKamokuCode_Appearance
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
        Me.txtHyojiName10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName10.Location = New System.Drawing.Point(55, 214)
        Me.txtHyojiName10.Name = "txtHyojiName10"
        Me.txtHyojiName10.ReadOnly = True
        Me.txtHyojiName10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName10.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName10.TabIndex = 151
        Me.txtHyojiName10.TabStop = False
        Me.txtHyojiName10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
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
        Me.txtHyojiName9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName9.Location = New System.Drawing.Point(55, 195)
        Me.txtHyojiName9.Name = "txtHyojiName9"
        Me.txtHyojiName9.ReadOnly = True
        Me.txtHyojiName9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName9.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName9.TabIndex = 153
        Me.txtHyojiName9.TabStop = False
        Me.txtHyojiName9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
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
        Me.txtHyojiName8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName8.Location = New System.Drawing.Point(55, 176)
        Me.txtHyojiName8.Name = "txtHyojiName8"
        Me.txtHyojiName8.ReadOnly = True
        Me.txtHyojiName8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName8.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName8.TabIndex = 149
        Me.txtHyojiName8.TabStop = False
        Me.txtHyojiName8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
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
        Me.txtHyojiName7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName7.Location = New System.Drawing.Point(55, 157)
        Me.txtHyojiName7.Name = "txtHyojiName7"
        Me.txtHyojiName7.ReadOnly = True
        Me.txtHyojiName7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName7.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName7.TabIndex = 150
        Me.txtHyojiName7.TabStop = False
        Me.txtHyojiName7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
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
        Me.txtHyojiName6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName6.Location = New System.Drawing.Point(55, 138)
        Me.txtHyojiName6.Name = "txtHyojiName6"
        Me.txtHyojiName6.ReadOnly = True
        Me.txtHyojiName6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName6.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName6.TabIndex = 152
        Me.txtHyojiName6.TabStop = False
        Me.txtHyojiName6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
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
        Me.txtHyojiName5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName5.Location = New System.Drawing.Point(55, 119)
        Me.txtHyojiName5.Name = "txtHyojiName5"
        Me.txtHyojiName5.ReadOnly = True
        Me.txtHyojiName5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName5.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName5.TabIndex = 140
        Me.txtHyojiName5.TabStop = False
        Me.txtHyojiName5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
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
        Me.txtHyojiName4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName4.Location = New System.Drawing.Point(55, 100)
        Me.txtHyojiName4.Name = "txtHyojiName4"
        Me.txtHyojiName4.ReadOnly = True
        Me.txtHyojiName4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName4.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName4.TabIndex = 142
        Me.txtHyojiName4.TabStop = False
        Me.txtHyojiName4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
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
        Me.txtHyojiName3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName3.Location = New System.Drawing.Point(55, 81)
        Me.txtHyojiName3.Name = "txtHyojiName3"
        Me.txtHyojiName3.ReadOnly = True
        Me.txtHyojiName3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName3.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName3.TabIndex = 136
        Me.txtHyojiName3.TabStop = False
        Me.txtHyojiName3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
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
        Me.txtHyojiName2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName2.Location = New System.Drawing.Point(55, 62)
        Me.txtHyojiName2.Name = "txtHyojiName2"
        Me.txtHyojiName2.ReadOnly = True
        Me.txtHyojiName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName2.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName2.TabIndex = 138
        Me.txtHyojiName2.TabStop = False
        Me.txtHyojiName2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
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
        Me.txtHyojiName1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName1.Location = New System.Drawing.Point(55, 43)
        Me.txtHyojiName1.Name = "txtHyojiName1"
        Me.txtHyojiName1.ReadOnly = True
        Me.txtHyojiName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName1.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName1.TabIndex = 141
        Me.txtHyojiName1.TabStop = False
        Me.txtHyojiName1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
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
        'frmZaiShKamokuOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbOutputKamoku)
        Me.Controls.Add(Me.gpbJogaiShiteiKamoku)
        Me.Controls.Add(Me.gpbKamokuHanni)
        Me.Controls.Add(Me.pnlOutputJigyoKbn)
        Me.Controls.Add(Me.pnlKazeiShiireDenpyo)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Controls.Add(Me.pnlOutputKbn)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"ShKamoku"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiShKamokuOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Horizontal
        Me.TeishutsuVisible = False
        Me.Text = "消費税科目内訳明細書出力"
        Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputMonth, 0)
        Me.Controls.SetChildIndex(Me.pnlKessanShiwake, 0)
        Me.Controls.SetChildIndex(Me.pnlKazeiShiireDenpyo, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputJigyoKbn, 0)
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
        Me.Controls.SetChildIndex(Me.gpbKamokuHanni, 0)
        Me.Controls.SetChildIndex(Me.gpbJogaiShiteiKamoku, 0)
        Me.Controls.SetChildIndex(Me.gpbOutputKamoku, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        Me.pnlOutputKbn.ResumeLayout(False)
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        Me.pnlKazeiShiireDenpyo.ResumeLayout(False)
        Me.pnlOutputJigyoKbn.ResumeLayout(False)
        CType(Me.cboOutputJigyoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbOutputKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOutputKamoku.ResumeLayout(False)
        CType(Me.gpbKamokuHanni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKamokuHanni.ResumeLayout(False)
        CType(Me.txtToKamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromKamokuName, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.ResumeLayout(False)

    End Sub

End Class
