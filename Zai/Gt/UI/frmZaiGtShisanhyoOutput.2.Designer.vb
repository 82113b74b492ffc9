Partial Class frmZaiGtShisanhyoOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlRuisekiOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optRuisekiOutput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optRuisekiOutput0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclRusekiOutput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optOutputKbn3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblToOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclToOutputMonthID = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclFromOutputMonthID = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKessanShiwake1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKessanShiwake0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKessanShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKingakuTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKingakuTanni1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKingakuTanni0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKingakuTanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbChohyoSelectHakushi = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlUchiwakesho = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optUchiwakesho1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optUchiwakesho0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlSonnekiKeisanshoHakushi = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optSonnekiKeisanshoHakushi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSonnekiKeisanshoHakushi0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlTaishakuTaishohyoHakushi = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optTaishakuTaishohyoHakushi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTaishakuTaishohyoHakushi0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclUchiwakesho = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclSonnekiKeisanshoHakushi = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclTaishakuTaishohyoHakushi = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlHakushi = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.gpbChohyoSelectA4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlSeizouGenkaHoukokusho = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optSeizouGenkaHoukokusho1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSeizouGenkaHoukokusho0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlSonnekiKeisanshoA4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optSonnekiKeisanshoA41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSonnekiKeisanshoA40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlTaishakuTaishohyoA4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optTaishakuTaishohyoA41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTaishakuTaishohyoA40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclSeizouGenkaHoukokusho = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclSonnekiKeisanshoA4 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclTaishakuTaishohyoA4 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlA4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlEigyoOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optEigyoOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optEigyoOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclEigyoOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbChohyoSelectEigyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlShisanFusaicho = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optShisanFusaicho1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optShisanFusaicho0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlEigyoShushihyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optEigyoShushihyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optEigyoShushihyo0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclShisanFusaicho = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclEigyoShushihyo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlEigyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlForm = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.gpbChohyoSelectForm = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlUchiwakemeisaisho = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optUchiwakemeisaisho0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optUchiwakemeisaisho1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclUchiwakemeisaisho = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlSonnekiKeisanshoForm = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optSonnekiKeisanshoForm1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSonnekiKeisanshoForm0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlTaishakuTaishohyoForm = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optTaishakuTaishohyoForm1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTaishakuTaishohyoForm0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclSonnekiKeisanshoForm = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclTaishakuTaishohyoForm = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlRuisekiOutput.SuspendLayout()
        Me.pnlOutputKbn.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        Me.pnlKingakuTanni.SuspendLayout()
        CType(Me.gpbChohyoSelectHakushi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbChohyoSelectHakushi.SuspendLayout()
        Me.pnlUchiwakesho.SuspendLayout()
        Me.pnlSonnekiKeisanshoHakushi.SuspendLayout()
        Me.pnlTaishakuTaishohyoHakushi.SuspendLayout()
        Me.pnlHakushi.SuspendLayout()
        CType(Me.gpbChohyoSelectA4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbChohyoSelectA4.SuspendLayout()
        Me.pnlSeizouGenkaHoukokusho.SuspendLayout()
        Me.pnlSonnekiKeisanshoA4.SuspendLayout()
        Me.pnlTaishakuTaishohyoA4.SuspendLayout()
        Me.pnlA4.SuspendLayout()
        Me.pnlEigyoOutputKbn.SuspendLayout()
        CType(Me.gpbChohyoSelectEigyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbChohyoSelectEigyo.SuspendLayout()
        Me.pnlShisanFusaicho.SuspendLayout()
        Me.pnlEigyoShushihyo.SuspendLayout()
        Me.pnlEigyo.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        CType(Me.gpbChohyoSelectForm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbChohyoSelectForm.SuspendLayout()
        Me.pnlUchiwakemeisaisho.SuspendLayout()
        Me.pnlSonnekiKeisanshoForm.SuspendLayout()
        Me.pnlTaishakuTaishohyoForm.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 256)
        Me.JalnorexPanel2.TabIndex = 14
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
        Me.pnlPrintShurui.Location = New System.Drawing.Point(528, 496)
        Me.pnlPrintShurui.TabIndex = 14
        Me.pnlPrintShurui.TabStop = False
        Me.pnlPrintShurui.Visible = False
        '
        'JalnorexGroupBox1
        '
        Appearance16.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = Appearance16
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(528, 528)
        Me.pnlDuplex.TabIndex = 15
        Me.pnlDuplex.TabStop = False
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        Me.JalnorexPanel1.TabIndex = 2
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
        'pnlRuisekiOutput
        '
        Me.pnlRuisekiOutput.Controls.Add(Me.optRuisekiOutput1)
        Me.pnlRuisekiOutput.Controls.Add(Me.optRuisekiOutput0)
        Me.pnlRuisekiOutput.Controls.Add(Me.uclRusekiOutput)
        Me.pnlRuisekiOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlRuisekiOutput.Location = New System.Drawing.Point(5, 210)
        Me.pnlRuisekiOutput.Name = "pnlRuisekiOutput"
        Me.pnlRuisekiOutput.Size = New System.Drawing.Size(480, 28)
        Me.pnlRuisekiOutput.TabIndex = 3
        Me.pnlRuisekiOutput.TabStop = True
        '
        'optRuisekiOutput1
        '
        Me.optRuisekiOutput1.Location = New System.Drawing.Point(216, 3)
        Me.optRuisekiOutput1.Name = "optRuisekiOutput1"
        Me.optRuisekiOutput1.Size = New System.Drawing.Size(56, 24)
        Me.optRuisekiOutput1.TabIndex = 2
        Me.optRuisekiOutput1.Text = "累積"
        '
        'optRuisekiOutput0
        '
        Me.optRuisekiOutput0.Checked = True
        Me.optRuisekiOutput0.Location = New System.Drawing.Point(132, 3)
        Me.optRuisekiOutput0.Name = "optRuisekiOutput0"
        Me.optRuisekiOutput0.Size = New System.Drawing.Size(56, 24)
        Me.optRuisekiOutput0.TabIndex = 1
        Me.optRuisekiOutput0.TabStop = True
        Me.optRuisekiOutput0.Text = "なし"
        '
        'uclRusekiOutput
        '
        Me.uclRusekiOutput.Location = New System.Drawing.Point(4, 3)
        Me.uclRusekiOutput.Name = "uclRusekiOutput"
        Me.uclRusekiOutput.Size = New System.Drawing.Size(125, 24)
        Me.uclRusekiOutput.TabIndex = 0
        Me.uclRusekiOutput.TabStop = False
        Me.uclRusekiOutput.Text = "累積出力"
        '
        'pnlOutputKbn
        '
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn3)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn2)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn1)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn0)
        Me.pnlOutputKbn.Controls.Add(Me.uclOutputKbn)
        Me.pnlOutputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputKbn.Location = New System.Drawing.Point(5, 244)
        Me.pnlOutputKbn.Name = "pnlOutputKbn"
        Me.pnlOutputKbn.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputKbn.TabIndex = 5
        Me.pnlOutputKbn.TabStop = True
        '
        'optOutputKbn3
        '
        Me.optOutputKbn3.Location = New System.Drawing.Point(384, 3)
        Me.optOutputKbn3.Name = "optOutputKbn3"
        Me.optOutputKbn3.Size = New System.Drawing.Size(56, 24)
        Me.optOutputKbn3.TabIndex = 4
        Me.optOutputKbn3.Text = "翌期"
        '
        'optOutputKbn2
        '
        Me.optOutputKbn2.Location = New System.Drawing.Point(300, 3)
        Me.optOutputKbn2.Name = "optOutputKbn2"
        Me.optOutputKbn2.Size = New System.Drawing.Size(72, 24)
        Me.optOutputKbn2.TabIndex = 3
        Me.optOutputKbn2.Text = "前々期"
        '
        'optOutputKbn1
        '
        Me.optOutputKbn1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputKbn1.Name = "optOutputKbn1"
        Me.optOutputKbn1.Size = New System.Drawing.Size(56, 24)
        Me.optOutputKbn1.TabIndex = 2
        Me.optOutputKbn1.Text = "前期"
        '
        'optOutputKbn0
        '
        Me.optOutputKbn0.Checked = True
        Me.optOutputKbn0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputKbn0.Name = "optOutputKbn0"
        Me.optOutputKbn0.Size = New System.Drawing.Size(56, 24)
        Me.optOutputKbn0.TabIndex = 1
        Me.optOutputKbn0.TabStop = True
        Me.optOutputKbn0.Text = "当期"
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
        'pnlOutputMonth
        '
        Me.pnlOutputMonth.Controls.Add(Me.lblToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblFromTo)
        Me.pnlOutputMonth.Controls.Add(Me.lblFromOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclToOutputMonthID)
        Me.pnlOutputMonth.Controls.Add(Me.uclFromOutputMonthID)
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputMonth)
        Me.pnlOutputMonth.Location = New System.Drawing.Point(5, 278)
        Me.pnlOutputMonth.Name = "pnlOutputMonth"
        Me.pnlOutputMonth.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputMonth.TabIndex = 6
        Me.pnlOutputMonth.TabStop = True
        '
        'lblToOutputMonth
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblToOutputMonth.Appearance = Appearance17
        Me.lblToOutputMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToOutputMonth.Location = New System.Drawing.Point(252, 3)
        Me.lblToOutputMonth.Name = "lblToOutputMonth"
        Me.lblToOutputMonth.Size = New System.Drawing.Size(25, 24)
        Me.lblToOutputMonth.TabIndex = 5
        Me.lblToOutputMonth.Text = "月"
        '
        'lblFromTo
        '
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblFromTo.Appearance = Appearance18
        Me.lblFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromTo.Location = New System.Drawing.Point(194, 3)
        Me.lblFromTo.Name = "lblFromTo"
        Me.lblFromTo.Size = New System.Drawing.Size(20, 24)
        Me.lblFromTo.TabIndex = 4
        Me.lblFromTo.Text = "～"
        '
        'lblFromOutputMonth
        '
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblFromOutputMonth.Appearance = Appearance28
        Me.lblFromOutputMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromOutputMonth.Location = New System.Drawing.Point(160, 3)
        Me.lblFromOutputMonth.Name = "lblFromOutputMonth"
        Me.lblFromOutputMonth.Size = New System.Drawing.Size(25, 24)
        Me.lblFromOutputMonth.TabIndex = 3
        Me.lblFromOutputMonth.Text = "月"
        '
        'uclToOutputMonthID
        '
        Me.uclToOutputMonthID.GuideData = Nothing
        Me.uclToOutputMonthID.Location = New System.Drawing.Point(224, 4)
        Me.uclToOutputMonthID.Modified = False
        Me.uclToOutputMonthID.Name = "uclToOutputMonthID"
        Me.uclToOutputMonthID.Size = New System.Drawing.Size(24, 20)
        Me.uclToOutputMonthID.TabIndex = 2
        Me.uclToOutputMonthID.Value = Nothing
        '
        'uclFromOutputMonthID
        '
        Me.uclFromOutputMonthID.GuideData = Nothing
        Me.uclFromOutputMonthID.Location = New System.Drawing.Point(132, 4)
        Me.uclFromOutputMonthID.Modified = False
        Me.uclFromOutputMonthID.Name = "uclFromOutputMonthID"
        Me.uclFromOutputMonthID.Size = New System.Drawing.Size(24, 20)
        Me.uclFromOutputMonthID.TabIndex = 1
        Me.uclFromOutputMonthID.Value = Nothing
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
        Me.pnlKessanShiwake.TabIndex = 7
        Me.pnlKessanShiwake.TabStop = True
        '
        'optKessanShiwake1
        '
        Me.optKessanShiwake1.Location = New System.Drawing.Point(216, 3)
        Me.optKessanShiwake1.Name = "optKessanShiwake1"
        Me.optKessanShiwake1.Size = New System.Drawing.Size(90, 24)
        Me.optKessanShiwake1.TabIndex = 2
        Me.optKessanShiwake1.Text = "含まない"
        '
        'optKessanShiwake0
        '
        Me.optKessanShiwake0.Checked = True
        Me.optKessanShiwake0.Location = New System.Drawing.Point(132, 3)
        Me.optKessanShiwake0.Name = "optKessanShiwake0"
        Me.optKessanShiwake0.Size = New System.Drawing.Size(56, 24)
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
        'pnlKingakuTanni
        '
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni1)
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni0)
        Me.pnlKingakuTanni.Controls.Add(Me.uclKingakuTanni)
        Me.pnlKingakuTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKingakuTanni.Location = New System.Drawing.Point(5, 346)
        Me.pnlKingakuTanni.Name = "pnlKingakuTanni"
        Me.pnlKingakuTanni.Size = New System.Drawing.Size(480, 28)
        Me.pnlKingakuTanni.TabIndex = 8
        Me.pnlKingakuTanni.TabStop = True
        '
        'optKingakuTanni1
        '
        Me.optKingakuTanni1.Location = New System.Drawing.Point(216, 3)
        Me.optKingakuTanni1.Name = "optKingakuTanni1"
        Me.optKingakuTanni1.Size = New System.Drawing.Size(56, 24)
        Me.optKingakuTanni1.TabIndex = 2
        Me.optKingakuTanni1.Text = "千円"
        '
        'optKingakuTanni0
        '
        Me.optKingakuTanni0.Checked = True
        Me.optKingakuTanni0.Location = New System.Drawing.Point(132, 3)
        Me.optKingakuTanni0.Name = "optKingakuTanni0"
        Me.optKingakuTanni0.Size = New System.Drawing.Size(56, 24)
        Me.optKingakuTanni0.TabIndex = 1
        Me.optKingakuTanni0.TabStop = True
        Me.optKingakuTanni0.Text = "円"
        '
        'uclKingakuTanni
        '
        Me.uclKingakuTanni.Location = New System.Drawing.Point(4, 3)
        Me.uclKingakuTanni.Name = "uclKingakuTanni"
        Me.uclKingakuTanni.Size = New System.Drawing.Size(125, 24)
        Me.uclKingakuTanni.TabIndex = 0
        Me.uclKingakuTanni.TabStop = False
        Me.uclKingakuTanni.Text = "金額単位"
        '
        'gpbChohyoSelectHakushi
        '
        Me.gpbChohyoSelectHakushi.Controls.Add(Me.pnlUchiwakesho)
        Me.gpbChohyoSelectHakushi.Controls.Add(Me.pnlSonnekiKeisanshoHakushi)
        Me.gpbChohyoSelectHakushi.Controls.Add(Me.pnlTaishakuTaishohyoHakushi)
        Me.gpbChohyoSelectHakushi.Controls.Add(Me.uclUchiwakesho)
        Me.gpbChohyoSelectHakushi.Controls.Add(Me.uclSonnekiKeisanshoHakushi)
        Me.gpbChohyoSelectHakushi.Controls.Add(Me.uclTaishakuTaishohyoHakushi)
        Appearance31.ForeColor = System.Drawing.Color.Blue
        Me.gpbChohyoSelectHakushi.HeaderAppearance = Appearance31
        Me.gpbChohyoSelectHakushi.Location = New System.Drawing.Point(8, 8)
        Me.gpbChohyoSelectHakushi.Name = "gpbChohyoSelectHakushi"
        Me.gpbChohyoSelectHakushi.Size = New System.Drawing.Size(320, 104)
        Me.gpbChohyoSelectHakushi.TabIndex = 20
        Me.gpbChohyoSelectHakushi.Text = "帳表選択"
        '
        'pnlUchiwakesho
        '
        Me.pnlUchiwakesho.Controls.Add(Me.optUchiwakesho1)
        Me.pnlUchiwakesho.Controls.Add(Me.optUchiwakesho0)
        Me.pnlUchiwakesho.Location = New System.Drawing.Point(112, 77)
        Me.pnlUchiwakesho.Name = "pnlUchiwakesho"
        Me.pnlUchiwakesho.Size = New System.Drawing.Size(200, 18)
        Me.pnlUchiwakesho.TabIndex = 14
        '
        'optUchiwakesho1
        '
        Me.optUchiwakesho1.Location = New System.Drawing.Point(96, 0)
        Me.optUchiwakesho1.Name = "optUchiwakesho1"
        Me.optUchiwakesho1.Size = New System.Drawing.Size(104, 18)
        Me.optUchiwakesho1.TabIndex = 1
        Me.optUchiwakesho1.Text = "出力しない"
        '
        'optUchiwakesho0
        '
        Me.optUchiwakesho0.Checked = True
        Me.optUchiwakesho0.Location = New System.Drawing.Point(0, 0)
        Me.optUchiwakesho0.Name = "optUchiwakesho0"
        Me.optUchiwakesho0.Size = New System.Drawing.Size(88, 18)
        Me.optUchiwakesho0.TabIndex = 0
        Me.optUchiwakesho0.TabStop = True
        Me.optUchiwakesho0.Text = "出力する"
        '
        'pnlSonnekiKeisanshoHakushi
        '
        Me.pnlSonnekiKeisanshoHakushi.Controls.Add(Me.optSonnekiKeisanshoHakushi1)
        Me.pnlSonnekiKeisanshoHakushi.Controls.Add(Me.optSonnekiKeisanshoHakushi0)
        Me.pnlSonnekiKeisanshoHakushi.Location = New System.Drawing.Point(112, 53)
        Me.pnlSonnekiKeisanshoHakushi.Name = "pnlSonnekiKeisanshoHakushi"
        Me.pnlSonnekiKeisanshoHakushi.Size = New System.Drawing.Size(200, 18)
        Me.pnlSonnekiKeisanshoHakushi.TabIndex = 13
        '
        'optSonnekiKeisanshoHakushi1
        '
        Me.optSonnekiKeisanshoHakushi1.Location = New System.Drawing.Point(96, 0)
        Me.optSonnekiKeisanshoHakushi1.Name = "optSonnekiKeisanshoHakushi1"
        Me.optSonnekiKeisanshoHakushi1.Size = New System.Drawing.Size(104, 18)
        Me.optSonnekiKeisanshoHakushi1.TabIndex = 13
        Me.optSonnekiKeisanshoHakushi1.Text = "出力しない"
        '
        'optSonnekiKeisanshoHakushi0
        '
        Me.optSonnekiKeisanshoHakushi0.Checked = True
        Me.optSonnekiKeisanshoHakushi0.Location = New System.Drawing.Point(0, 0)
        Me.optSonnekiKeisanshoHakushi0.Name = "optSonnekiKeisanshoHakushi0"
        Me.optSonnekiKeisanshoHakushi0.Size = New System.Drawing.Size(88, 18)
        Me.optSonnekiKeisanshoHakushi0.TabIndex = 12
        Me.optSonnekiKeisanshoHakushi0.TabStop = True
        Me.optSonnekiKeisanshoHakushi0.Text = "出力する"
        '
        'pnlTaishakuTaishohyoHakushi
        '
        Me.pnlTaishakuTaishohyoHakushi.Controls.Add(Me.optTaishakuTaishohyoHakushi1)
        Me.pnlTaishakuTaishohyoHakushi.Controls.Add(Me.optTaishakuTaishohyoHakushi0)
        Me.pnlTaishakuTaishohyoHakushi.Location = New System.Drawing.Point(112, 29)
        Me.pnlTaishakuTaishohyoHakushi.Name = "pnlTaishakuTaishohyoHakushi"
        Me.pnlTaishakuTaishohyoHakushi.Size = New System.Drawing.Size(200, 18)
        Me.pnlTaishakuTaishohyoHakushi.TabIndex = 12
        '
        'optTaishakuTaishohyoHakushi1
        '
        Me.optTaishakuTaishohyoHakushi1.Location = New System.Drawing.Point(96, 0)
        Me.optTaishakuTaishohyoHakushi1.Name = "optTaishakuTaishohyoHakushi1"
        Me.optTaishakuTaishohyoHakushi1.Size = New System.Drawing.Size(104, 18)
        Me.optTaishakuTaishohyoHakushi1.TabIndex = 10
        Me.optTaishakuTaishohyoHakushi1.Text = "出力しない"
        '
        'optTaishakuTaishohyoHakushi0
        '
        Me.optTaishakuTaishohyoHakushi0.Checked = True
        Me.optTaishakuTaishohyoHakushi0.Location = New System.Drawing.Point(0, 0)
        Me.optTaishakuTaishohyoHakushi0.Name = "optTaishakuTaishohyoHakushi0"
        Me.optTaishakuTaishohyoHakushi0.Size = New System.Drawing.Size(88, 18)
        Me.optTaishakuTaishohyoHakushi0.TabIndex = 9
        Me.optTaishakuTaishohyoHakushi0.TabStop = True
        Me.optTaishakuTaishohyoHakushi0.Text = "出力する"
        '
        'uclUchiwakesho
        '
        Me.uclUchiwakesho.Location = New System.Drawing.Point(8, 77)
        Me.uclUchiwakesho.Name = "uclUchiwakesho"
        Me.uclUchiwakesho.Size = New System.Drawing.Size(96, 18)
        Me.uclUchiwakesho.TabIndex = 9
        Me.uclUchiwakesho.TabStop = False
        Me.uclUchiwakesho.Text = "内訳書"
        '
        'uclSonnekiKeisanshoHakushi
        '
        Me.uclSonnekiKeisanshoHakushi.Location = New System.Drawing.Point(8, 53)
        Me.uclSonnekiKeisanshoHakushi.Name = "uclSonnekiKeisanshoHakushi"
        Me.uclSonnekiKeisanshoHakushi.Size = New System.Drawing.Size(96, 18)
        Me.uclSonnekiKeisanshoHakushi.TabIndex = 6
        Me.uclSonnekiKeisanshoHakushi.TabStop = False
        Me.uclSonnekiKeisanshoHakushi.Text = "損益計算書"
        '
        'uclTaishakuTaishohyoHakushi
        '
        Me.uclTaishakuTaishohyoHakushi.Location = New System.Drawing.Point(8, 29)
        Me.uclTaishakuTaishohyoHakushi.Name = "uclTaishakuTaishohyoHakushi"
        Me.uclTaishakuTaishohyoHakushi.Size = New System.Drawing.Size(96, 18)
        Me.uclTaishakuTaishohyoHakushi.TabIndex = 3
        Me.uclTaishakuTaishohyoHakushi.TabStop = False
        Me.uclTaishakuTaishohyoHakushi.Text = "貸借対照表"
        '
        'pnlHakushi
        '
        Me.pnlHakushi.Controls.Add(Me.gpbChohyoSelectHakushi)
        Me.pnlHakushi.Location = New System.Drawing.Point(5, 384)
        Me.pnlHakushi.Name = "pnlHakushi"
        Me.pnlHakushi.Size = New System.Drawing.Size(408, 152)
        Me.pnlHakushi.TabIndex = 10
        Me.pnlHakushi.TabStop = True
        '
        'gpbChohyoSelectA4
        '
        Me.gpbChohyoSelectA4.Controls.Add(Me.pnlSeizouGenkaHoukokusho)
        Me.gpbChohyoSelectA4.Controls.Add(Me.pnlSonnekiKeisanshoA4)
        Me.gpbChohyoSelectA4.Controls.Add(Me.pnlTaishakuTaishohyoA4)
        Me.gpbChohyoSelectA4.Controls.Add(Me.uclSeizouGenkaHoukokusho)
        Me.gpbChohyoSelectA4.Controls.Add(Me.uclSonnekiKeisanshoA4)
        Me.gpbChohyoSelectA4.Controls.Add(Me.uclTaishakuTaishohyoA4)
        Appearance32.ForeColor = System.Drawing.Color.Blue
        Me.gpbChohyoSelectA4.HeaderAppearance = Appearance32
        Me.gpbChohyoSelectA4.Location = New System.Drawing.Point(8, 8)
        Me.gpbChohyoSelectA4.Name = "gpbChohyoSelectA4"
        Me.gpbChohyoSelectA4.Size = New System.Drawing.Size(344, 104)
        Me.gpbChohyoSelectA4.TabIndex = 22
        Me.gpbChohyoSelectA4.Text = "帳表選択"
        '
        'pnlSeizouGenkaHoukokusho
        '
        Me.pnlSeizouGenkaHoukokusho.Controls.Add(Me.optSeizouGenkaHoukokusho1)
        Me.pnlSeizouGenkaHoukokusho.Controls.Add(Me.optSeizouGenkaHoukokusho0)
        Me.pnlSeizouGenkaHoukokusho.Location = New System.Drawing.Point(136, 77)
        Me.pnlSeizouGenkaHoukokusho.Name = "pnlSeizouGenkaHoukokusho"
        Me.pnlSeizouGenkaHoukokusho.Size = New System.Drawing.Size(200, 18)
        Me.pnlSeizouGenkaHoukokusho.TabIndex = 14
        '
        'optSeizouGenkaHoukokusho1
        '
        Me.optSeizouGenkaHoukokusho1.Location = New System.Drawing.Point(96, 0)
        Me.optSeizouGenkaHoukokusho1.Name = "optSeizouGenkaHoukokusho1"
        Me.optSeizouGenkaHoukokusho1.Size = New System.Drawing.Size(104, 18)
        Me.optSeizouGenkaHoukokusho1.TabIndex = 1
        Me.optSeizouGenkaHoukokusho1.Text = "出力しない"
        '
        'optSeizouGenkaHoukokusho0
        '
        Me.optSeizouGenkaHoukokusho0.Checked = True
        Me.optSeizouGenkaHoukokusho0.Location = New System.Drawing.Point(0, 0)
        Me.optSeizouGenkaHoukokusho0.Name = "optSeizouGenkaHoukokusho0"
        Me.optSeizouGenkaHoukokusho0.Size = New System.Drawing.Size(88, 18)
        Me.optSeizouGenkaHoukokusho0.TabIndex = 0
        Me.optSeizouGenkaHoukokusho0.TabStop = True
        Me.optSeizouGenkaHoukokusho0.Text = "出力する"
        '
        'pnlSonnekiKeisanshoA4
        '
        Me.pnlSonnekiKeisanshoA4.Controls.Add(Me.optSonnekiKeisanshoA41)
        Me.pnlSonnekiKeisanshoA4.Controls.Add(Me.optSonnekiKeisanshoA40)
        Me.pnlSonnekiKeisanshoA4.Location = New System.Drawing.Point(136, 53)
        Me.pnlSonnekiKeisanshoA4.Name = "pnlSonnekiKeisanshoA4"
        Me.pnlSonnekiKeisanshoA4.Size = New System.Drawing.Size(200, 18)
        Me.pnlSonnekiKeisanshoA4.TabIndex = 13
        '
        'optSonnekiKeisanshoA41
        '
        Me.optSonnekiKeisanshoA41.Location = New System.Drawing.Point(96, 0)
        Me.optSonnekiKeisanshoA41.Name = "optSonnekiKeisanshoA41"
        Me.optSonnekiKeisanshoA41.Size = New System.Drawing.Size(104, 18)
        Me.optSonnekiKeisanshoA41.TabIndex = 13
        Me.optSonnekiKeisanshoA41.Text = "出力しない"
        '
        'optSonnekiKeisanshoA40
        '
        Me.optSonnekiKeisanshoA40.Checked = True
        Me.optSonnekiKeisanshoA40.Location = New System.Drawing.Point(0, 0)
        Me.optSonnekiKeisanshoA40.Name = "optSonnekiKeisanshoA40"
        Me.optSonnekiKeisanshoA40.Size = New System.Drawing.Size(88, 18)
        Me.optSonnekiKeisanshoA40.TabIndex = 12
        Me.optSonnekiKeisanshoA40.TabStop = True
        Me.optSonnekiKeisanshoA40.Text = "出力する"
        '
        'pnlTaishakuTaishohyoA4
        '
        Me.pnlTaishakuTaishohyoA4.Controls.Add(Me.optTaishakuTaishohyoA41)
        Me.pnlTaishakuTaishohyoA4.Controls.Add(Me.optTaishakuTaishohyoA40)
        Me.pnlTaishakuTaishohyoA4.Location = New System.Drawing.Point(136, 29)
        Me.pnlTaishakuTaishohyoA4.Name = "pnlTaishakuTaishohyoA4"
        Me.pnlTaishakuTaishohyoA4.Size = New System.Drawing.Size(200, 18)
        Me.pnlTaishakuTaishohyoA4.TabIndex = 12
        '
        'optTaishakuTaishohyoA41
        '
        Me.optTaishakuTaishohyoA41.Location = New System.Drawing.Point(96, 0)
        Me.optTaishakuTaishohyoA41.Name = "optTaishakuTaishohyoA41"
        Me.optTaishakuTaishohyoA41.Size = New System.Drawing.Size(104, 18)
        Me.optTaishakuTaishohyoA41.TabIndex = 10
        Me.optTaishakuTaishohyoA41.Text = "出力しない"
        '
        'optTaishakuTaishohyoA40
        '
        Me.optTaishakuTaishohyoA40.Checked = True
        Me.optTaishakuTaishohyoA40.Location = New System.Drawing.Point(0, 0)
        Me.optTaishakuTaishohyoA40.Name = "optTaishakuTaishohyoA40"
        Me.optTaishakuTaishohyoA40.Size = New System.Drawing.Size(88, 18)
        Me.optTaishakuTaishohyoA40.TabIndex = 9
        Me.optTaishakuTaishohyoA40.TabStop = True
        Me.optTaishakuTaishohyoA40.Text = "出力する"
        '
        'uclSeizouGenkaHoukokusho
        '
        Me.uclSeizouGenkaHoukokusho.Location = New System.Drawing.Point(8, 77)
        Me.uclSeizouGenkaHoukokusho.Name = "uclSeizouGenkaHoukokusho"
        Me.uclSeizouGenkaHoukokusho.Size = New System.Drawing.Size(120, 18)
        Me.uclSeizouGenkaHoukokusho.TabIndex = 9
        Me.uclSeizouGenkaHoukokusho.TabStop = False
        Me.uclSeizouGenkaHoukokusho.Text = "製造原価報告書"
        '
        'uclSonnekiKeisanshoA4
        '
        Me.uclSonnekiKeisanshoA4.Location = New System.Drawing.Point(8, 53)
        Me.uclSonnekiKeisanshoA4.Name = "uclSonnekiKeisanshoA4"
        Me.uclSonnekiKeisanshoA4.Size = New System.Drawing.Size(120, 18)
        Me.uclSonnekiKeisanshoA4.TabIndex = 6
        Me.uclSonnekiKeisanshoA4.TabStop = False
        Me.uclSonnekiKeisanshoA4.Text = "損益計算書"
        '
        'uclTaishakuTaishohyoA4
        '
        Me.uclTaishakuTaishohyoA4.Location = New System.Drawing.Point(8, 29)
        Me.uclTaishakuTaishohyoA4.Name = "uclTaishakuTaishohyoA4"
        Me.uclTaishakuTaishohyoA4.Size = New System.Drawing.Size(120, 18)
        Me.uclTaishakuTaishohyoA4.TabIndex = 3
        Me.uclTaishakuTaishohyoA4.TabStop = False
        Me.uclTaishakuTaishohyoA4.Text = "貸借対照表"
        '
        'pnlA4
        '
        Me.pnlA4.Controls.Add(Me.gpbChohyoSelectA4)
        Me.pnlA4.Location = New System.Drawing.Point(5, 384)
        Me.pnlA4.Name = "pnlA4"
        Me.pnlA4.Size = New System.Drawing.Size(408, 152)
        Me.pnlA4.TabIndex = 9
        Me.pnlA4.TabStop = True
        '
        'pnlEigyoOutputKbn
        '
        Me.pnlEigyoOutputKbn.Controls.Add(Me.optEigyoOutputKbn1)
        Me.pnlEigyoOutputKbn.Controls.Add(Me.optEigyoOutputKbn0)
        Me.pnlEigyoOutputKbn.Controls.Add(Me.uclEigyoOutputKbn)
        Me.pnlEigyoOutputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlEigyoOutputKbn.Location = New System.Drawing.Point(5, 244)
        Me.pnlEigyoOutputKbn.Name = "pnlEigyoOutputKbn"
        Me.pnlEigyoOutputKbn.Size = New System.Drawing.Size(480, 28)
        Me.pnlEigyoOutputKbn.TabIndex = 5
        '
        'optEigyoOutputKbn1
        '
        Me.optEigyoOutputKbn1.Location = New System.Drawing.Point(216, 3)
        Me.optEigyoOutputKbn1.Name = "optEigyoOutputKbn1"
        Me.optEigyoOutputKbn1.Size = New System.Drawing.Size(56, 24)
        Me.optEigyoOutputKbn1.TabIndex = 2
        Me.optEigyoOutputKbn1.Text = "翌期"
        '
        'optEigyoOutputKbn0
        '
        Me.optEigyoOutputKbn0.Checked = True
        Me.optEigyoOutputKbn0.Location = New System.Drawing.Point(136, 3)
        Me.optEigyoOutputKbn0.Name = "optEigyoOutputKbn0"
        Me.optEigyoOutputKbn0.Size = New System.Drawing.Size(56, 24)
        Me.optEigyoOutputKbn0.TabIndex = 1
        Me.optEigyoOutputKbn0.TabStop = True
        Me.optEigyoOutputKbn0.Text = "当期"
        '
        'uclEigyoOutputKbn
        '
        Me.uclEigyoOutputKbn.Location = New System.Drawing.Point(4, 3)
        Me.uclEigyoOutputKbn.Name = "uclEigyoOutputKbn"
        Me.uclEigyoOutputKbn.Size = New System.Drawing.Size(125, 24)
        Me.uclEigyoOutputKbn.TabIndex = 0
        Me.uclEigyoOutputKbn.TabStop = False
        Me.uclEigyoOutputKbn.Text = "出力区分"
        '
        'gpbChohyoSelectEigyo
        '
        Me.gpbChohyoSelectEigyo.Controls.Add(Me.pnlShisanFusaicho)
        Me.gpbChohyoSelectEigyo.Controls.Add(Me.pnlEigyoShushihyo)
        Me.gpbChohyoSelectEigyo.Controls.Add(Me.uclShisanFusaicho)
        Me.gpbChohyoSelectEigyo.Controls.Add(Me.uclEigyoShushihyo)
        Appearance35.ForeColor = System.Drawing.Color.Blue
        Me.gpbChohyoSelectEigyo.HeaderAppearance = Appearance35
        Me.gpbChohyoSelectEigyo.Location = New System.Drawing.Point(8, 8)
        Me.gpbChohyoSelectEigyo.Name = "gpbChohyoSelectEigyo"
        Me.gpbChohyoSelectEigyo.Size = New System.Drawing.Size(320, 80)
        Me.gpbChohyoSelectEigyo.TabIndex = 2
        Me.gpbChohyoSelectEigyo.Text = "帳表選択"
        '
        'pnlShisanFusaicho
        '
        Me.pnlShisanFusaicho.Controls.Add(Me.optShisanFusaicho1)
        Me.pnlShisanFusaicho.Controls.Add(Me.optShisanFusaicho0)
        Me.pnlShisanFusaicho.Location = New System.Drawing.Point(112, 53)
        Me.pnlShisanFusaicho.Name = "pnlShisanFusaicho"
        Me.pnlShisanFusaicho.Size = New System.Drawing.Size(200, 18)
        Me.pnlShisanFusaicho.TabIndex = 13
        '
        'optShisanFusaicho1
        '
        Me.optShisanFusaicho1.Location = New System.Drawing.Point(96, 0)
        Me.optShisanFusaicho1.Name = "optShisanFusaicho1"
        Me.optShisanFusaicho1.Size = New System.Drawing.Size(104, 18)
        Me.optShisanFusaicho1.TabIndex = 13
        Me.optShisanFusaicho1.Text = "出力しない"
        '
        'optShisanFusaicho0
        '
        Me.optShisanFusaicho0.Checked = True
        Me.optShisanFusaicho0.Location = New System.Drawing.Point(0, 0)
        Me.optShisanFusaicho0.Name = "optShisanFusaicho0"
        Me.optShisanFusaicho0.Size = New System.Drawing.Size(88, 18)
        Me.optShisanFusaicho0.TabIndex = 12
        Me.optShisanFusaicho0.TabStop = True
        Me.optShisanFusaicho0.Text = "出力する"
        '
        'pnlEigyoShushihyo
        '
        Me.pnlEigyoShushihyo.Controls.Add(Me.optEigyoShushihyo1)
        Me.pnlEigyoShushihyo.Controls.Add(Me.optEigyoShushihyo0)
        Me.pnlEigyoShushihyo.Location = New System.Drawing.Point(112, 29)
        Me.pnlEigyoShushihyo.Name = "pnlEigyoShushihyo"
        Me.pnlEigyoShushihyo.Size = New System.Drawing.Size(200, 18)
        Me.pnlEigyoShushihyo.TabIndex = 12
        '
        'optEigyoShushihyo1
        '
        Me.optEigyoShushihyo1.Location = New System.Drawing.Point(96, 0)
        Me.optEigyoShushihyo1.Name = "optEigyoShushihyo1"
        Me.optEigyoShushihyo1.Size = New System.Drawing.Size(104, 18)
        Me.optEigyoShushihyo1.TabIndex = 10
        Me.optEigyoShushihyo1.Text = "出力しない"
        '
        'optEigyoShushihyo0
        '
        Me.optEigyoShushihyo0.Checked = True
        Me.optEigyoShushihyo0.Location = New System.Drawing.Point(0, 0)
        Me.optEigyoShushihyo0.Name = "optEigyoShushihyo0"
        Me.optEigyoShushihyo0.Size = New System.Drawing.Size(88, 18)
        Me.optEigyoShushihyo0.TabIndex = 9
        Me.optEigyoShushihyo0.TabStop = True
        Me.optEigyoShushihyo0.Text = "出力する"
        '
        'uclShisanFusaicho
        '
        Me.uclShisanFusaicho.Location = New System.Drawing.Point(8, 53)
        Me.uclShisanFusaicho.Name = "uclShisanFusaicho"
        Me.uclShisanFusaicho.Size = New System.Drawing.Size(96, 18)
        Me.uclShisanFusaicho.TabIndex = 6
        Me.uclShisanFusaicho.TabStop = False
        Me.uclShisanFusaicho.Text = "資産負債調"
        '
        'uclEigyoShushihyo
        '
        Me.uclEigyoShushihyo.Location = New System.Drawing.Point(8, 29)
        Me.uclEigyoShushihyo.Name = "uclEigyoShushihyo"
        Me.uclEigyoShushihyo.Size = New System.Drawing.Size(96, 18)
        Me.uclEigyoShushihyo.TabIndex = 3
        Me.uclEigyoShushihyo.TabStop = False
        Me.uclEigyoShushihyo.Text = "営業収支表"
        '
        'pnlEigyo
        '
        Me.pnlEigyo.Controls.Add(Me.gpbChohyoSelectEigyo)
        Me.pnlEigyo.Location = New System.Drawing.Point(5, 384)
        Me.pnlEigyo.Name = "pnlEigyo"
        Me.pnlEigyo.Size = New System.Drawing.Size(408, 152)
        Me.pnlEigyo.TabIndex = 11
        Me.pnlEigyo.TabStop = True
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.gpbChohyoSelectForm)
        Me.pnlForm.Location = New System.Drawing.Point(5, 384)
        Me.pnlForm.Name = "pnlForm"
        Me.pnlForm.Size = New System.Drawing.Size(408, 152)
        Me.pnlForm.TabIndex = 12
        Me.pnlForm.TabStop = True
        '
        'gpbChohyoSelectForm
        '
        Me.gpbChohyoSelectForm.Controls.Add(Me.pnlUchiwakemeisaisho)
        Me.gpbChohyoSelectForm.Controls.Add(Me.uclUchiwakemeisaisho)
        Me.gpbChohyoSelectForm.Controls.Add(Me.pnlSonnekiKeisanshoForm)
        Me.gpbChohyoSelectForm.Controls.Add(Me.pnlTaishakuTaishohyoForm)
        Me.gpbChohyoSelectForm.Controls.Add(Me.uclSonnekiKeisanshoForm)
        Me.gpbChohyoSelectForm.Controls.Add(Me.uclTaishakuTaishohyoForm)
        Appearance36.ForeColor = System.Drawing.Color.Blue
        Me.gpbChohyoSelectForm.HeaderAppearance = Appearance36
        Me.gpbChohyoSelectForm.Location = New System.Drawing.Point(8, 8)
        Me.gpbChohyoSelectForm.Name = "gpbChohyoSelectForm"
        Me.gpbChohyoSelectForm.Size = New System.Drawing.Size(320, 112)
        Me.gpbChohyoSelectForm.TabIndex = 20
        Me.gpbChohyoSelectForm.Text = "帳表選択"
        '
        'pnlUchiwakemeisaisho
        '
        Me.pnlUchiwakemeisaisho.Controls.Add(Me.optUchiwakemeisaisho0)
        Me.pnlUchiwakemeisaisho.Controls.Add(Me.optUchiwakemeisaisho1)
        Me.pnlUchiwakemeisaisho.Location = New System.Drawing.Point(112, 77)
        Me.pnlUchiwakemeisaisho.Name = "pnlUchiwakemeisaisho"
        Me.pnlUchiwakemeisaisho.Size = New System.Drawing.Size(200, 18)
        Me.pnlUchiwakemeisaisho.TabIndex = 16
        '
        'optUchiwakemeisaisho0
        '
        Me.optUchiwakemeisaisho0.Checked = True
        Me.optUchiwakemeisaisho0.Location = New System.Drawing.Point(0, 0)
        Me.optUchiwakemeisaisho0.Name = "optUchiwakemeisaisho0"
        Me.optUchiwakemeisaisho0.Size = New System.Drawing.Size(88, 18)
        Me.optUchiwakemeisaisho0.TabIndex = 17
        Me.optUchiwakemeisaisho0.TabStop = True
        Me.optUchiwakemeisaisho0.Text = "出力する"
        '
        'optUchiwakemeisaisho1
        '
        Me.optUchiwakemeisaisho1.Location = New System.Drawing.Point(96, 0)
        Me.optUchiwakemeisaisho1.Name = "optUchiwakemeisaisho1"
        Me.optUchiwakemeisaisho1.Size = New System.Drawing.Size(104, 18)
        Me.optUchiwakemeisaisho1.TabIndex = 18
        Me.optUchiwakemeisaisho1.Text = "出力しない"
        '
        'uclUchiwakemeisaisho
        '
        Me.uclUchiwakemeisaisho.Location = New System.Drawing.Point(8, 77)
        Me.uclUchiwakemeisaisho.Name = "uclUchiwakemeisaisho"
        Me.uclUchiwakemeisaisho.Size = New System.Drawing.Size(96, 18)
        Me.uclUchiwakemeisaisho.TabIndex = 15
        Me.uclUchiwakemeisaisho.TabStop = False
        Me.uclUchiwakemeisaisho.Text = "内訳明細表"
        '
        'pnlSonnekiKeisanshoForm
        '
        Me.pnlSonnekiKeisanshoForm.Controls.Add(Me.optSonnekiKeisanshoForm1)
        Me.pnlSonnekiKeisanshoForm.Controls.Add(Me.optSonnekiKeisanshoForm0)
        Me.pnlSonnekiKeisanshoForm.Location = New System.Drawing.Point(112, 53)
        Me.pnlSonnekiKeisanshoForm.Name = "pnlSonnekiKeisanshoForm"
        Me.pnlSonnekiKeisanshoForm.Size = New System.Drawing.Size(200, 18)
        Me.pnlSonnekiKeisanshoForm.TabIndex = 13
        '
        'optSonnekiKeisanshoForm1
        '
        Me.optSonnekiKeisanshoForm1.Location = New System.Drawing.Point(96, 0)
        Me.optSonnekiKeisanshoForm1.Name = "optSonnekiKeisanshoForm1"
        Me.optSonnekiKeisanshoForm1.Size = New System.Drawing.Size(104, 18)
        Me.optSonnekiKeisanshoForm1.TabIndex = 13
        Me.optSonnekiKeisanshoForm1.Text = "出力しない"
        '
        'optSonnekiKeisanshoForm0
        '
        Me.optSonnekiKeisanshoForm0.Checked = True
        Me.optSonnekiKeisanshoForm0.Location = New System.Drawing.Point(0, 0)
        Me.optSonnekiKeisanshoForm0.Name = "optSonnekiKeisanshoForm0"
        Me.optSonnekiKeisanshoForm0.Size = New System.Drawing.Size(88, 18)
        Me.optSonnekiKeisanshoForm0.TabIndex = 12
        Me.optSonnekiKeisanshoForm0.TabStop = True
        Me.optSonnekiKeisanshoForm0.Text = "出力する"
        '
        'pnlTaishakuTaishohyoForm
        '
        Me.pnlTaishakuTaishohyoForm.Controls.Add(Me.optTaishakuTaishohyoForm1)
        Me.pnlTaishakuTaishohyoForm.Controls.Add(Me.optTaishakuTaishohyoForm0)
        Me.pnlTaishakuTaishohyoForm.Location = New System.Drawing.Point(112, 29)
        Me.pnlTaishakuTaishohyoForm.Name = "pnlTaishakuTaishohyoForm"
        Me.pnlTaishakuTaishohyoForm.Size = New System.Drawing.Size(200, 18)
        Me.pnlTaishakuTaishohyoForm.TabIndex = 12
        '
        'optTaishakuTaishohyoForm1
        '
        Me.optTaishakuTaishohyoForm1.Location = New System.Drawing.Point(96, 0)
        Me.optTaishakuTaishohyoForm1.Name = "optTaishakuTaishohyoForm1"
        Me.optTaishakuTaishohyoForm1.Size = New System.Drawing.Size(104, 18)
        Me.optTaishakuTaishohyoForm1.TabIndex = 10
        Me.optTaishakuTaishohyoForm1.Text = "出力しない"
        '
        'optTaishakuTaishohyoForm0
        '
        Me.optTaishakuTaishohyoForm0.Checked = True
        Me.optTaishakuTaishohyoForm0.Location = New System.Drawing.Point(0, 0)
        Me.optTaishakuTaishohyoForm0.Name = "optTaishakuTaishohyoForm0"
        Me.optTaishakuTaishohyoForm0.Size = New System.Drawing.Size(88, 18)
        Me.optTaishakuTaishohyoForm0.TabIndex = 9
        Me.optTaishakuTaishohyoForm0.TabStop = True
        Me.optTaishakuTaishohyoForm0.Text = "出力する"
        '
        'uclSonnekiKeisanshoForm
        '
        Me.uclSonnekiKeisanshoForm.Location = New System.Drawing.Point(8, 53)
        Me.uclSonnekiKeisanshoForm.Name = "uclSonnekiKeisanshoForm"
        Me.uclSonnekiKeisanshoForm.Size = New System.Drawing.Size(96, 18)
        Me.uclSonnekiKeisanshoForm.TabIndex = 6
        Me.uclSonnekiKeisanshoForm.TabStop = False
        Me.uclSonnekiKeisanshoForm.Text = "損益計算書"
        '
        'uclTaishakuTaishohyoForm
        '
        Me.uclTaishakuTaishohyoForm.Location = New System.Drawing.Point(8, 29)
        Me.uclTaishakuTaishohyoForm.Name = "uclTaishakuTaishohyoForm"
        Me.uclTaishakuTaishohyoForm.Size = New System.Drawing.Size(96, 18)
        Me.uclTaishakuTaishohyoForm.TabIndex = 3
        Me.uclTaishakuTaishohyoForm.TabStop = False
        Me.uclTaishakuTaishohyoForm.Text = "貸借対照表"
        '
        'frmZaiGtShisanhyoOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlKingakuTanni)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Controls.Add(Me.pnlRuisekiOutput)
        Me.Controls.Add(Me.pnlOutputKbn)
        Me.Controls.Add(Me.pnlEigyoOutputKbn)
        Me.Controls.Add(Me.pnlHakushi)
        Me.Controls.Add(Me.pnlEigyo)
        Me.Controls.Add(Me.pnlA4)
        Me.Controls.Add(Me.pnlForm)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"ZaiTest"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiGtShisanhyoOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.OutputEastWest
        Me.TeishutsuVisible = False
        Me.Text = "試算表出力"
        Me.Controls.SetChildIndex(Me.pnlForm, 0)
        Me.Controls.SetChildIndex(Me.pnlA4, 0)
        Me.Controls.SetChildIndex(Me.pnlEigyo, 0)
        Me.Controls.SetChildIndex(Me.pnlHakushi, 0)
        Me.Controls.SetChildIndex(Me.pnlEigyoOutputKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlRuisekiOutput, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputMonth, 0)
        Me.Controls.SetChildIndex(Me.pnlKessanShiwake, 0)
        Me.Controls.SetChildIndex(Me.pnlKingakuTanni, 0)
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
        Me.Controls.SetChildIndex(JalnorexFixGuide1, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlRuisekiOutput.ResumeLayout(False)
        Me.pnlOutputKbn.ResumeLayout(False)
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        Me.pnlKingakuTanni.ResumeLayout(False)
        CType(Me.gpbChohyoSelectHakushi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbChohyoSelectHakushi.ResumeLayout(False)
        Me.pnlUchiwakesho.ResumeLayout(False)
        Me.pnlSonnekiKeisanshoHakushi.ResumeLayout(False)
        Me.pnlTaishakuTaishohyoHakushi.ResumeLayout(False)
        Me.pnlHakushi.ResumeLayout(False)
        CType(Me.gpbChohyoSelectA4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbChohyoSelectA4.ResumeLayout(False)
        Me.pnlSeizouGenkaHoukokusho.ResumeLayout(False)
        Me.pnlSonnekiKeisanshoA4.ResumeLayout(False)
        Me.pnlTaishakuTaishohyoA4.ResumeLayout(False)
        Me.pnlA4.ResumeLayout(False)
        Me.pnlEigyoOutputKbn.ResumeLayout(False)
        CType(Me.gpbChohyoSelectEigyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbChohyoSelectEigyo.ResumeLayout(False)
        Me.pnlShisanFusaicho.ResumeLayout(False)
        Me.pnlEigyoShushihyo.ResumeLayout(False)
        Me.pnlEigyo.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        CType(Me.gpbChohyoSelectForm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbChohyoSelectForm.ResumeLayout(False)
        Me.pnlUchiwakemeisaisho.ResumeLayout(False)
        Me.pnlSonnekiKeisanshoForm.ResumeLayout(False)
        Me.pnlTaishakuTaishohyoForm.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
