Partial Class frmZaiShKentoInput
    Inherits Framework.UI.FormBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiShKentoInput))
        Me.JalnorexFunctionControl1 = New Framework.UI.JalnorexFunctionControl()
        Me.JalnorexStatusBar1 = New Framework.UI.JalnorexStatusBar()
        Me.JalnorexHeaderControl1 = New Framework.UI.JalnorexHeaderControl()
        Me.gpbKoteiGuide = New Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New System.Windows.Forms.Label()
        Me.lblKentouInfo = New Framework.UI.JalnorexLabel()
        Me.btnAffirmation = New Framework.UI.JalnorexButton()
        Me.lblHanteiInfo = New Framework.UI.JalnorexLabel()
        Me.lblHonnendoInfo = New Framework.UI.JalnorexLabel()
        Me.WorkBook2 = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtHonnendoInfo = New Framework.UI.JalnorexSheet()
        Me.pnlKentouInfo = New Framework.UI.JalnorexPanel()
        Me.chkDai6shu4 = New Framework.UI.JalnorexCheckEditor()
        Me.chkDai6shu3 = New Framework.UI.JalnorexCheckEditor()
        Me.chkDai6shu2 = New Framework.UI.JalnorexCheckEditor()
        Me.chkDai6shu1 = New Framework.UI.JalnorexCheckEditor()
        Me.txtKamikiKyuyoShiharaiGaku4 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKamikiKazeiUriage4 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKamikiKyuyoShiharaiGaku3 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKamikiKazeiUriage3 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKamikiKyuyoShiharaiGaku2 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKamikiKazeiUriage2 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKamikiKyuyoShiharaiGaku1 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKamikiKazeiUriage1 = New Framework.UI.JalnorexNumericEditor()
        Me.lblZenzennen = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel3 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel10 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel9 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel8 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel7 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel6 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel5 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel4 = New Framework.UI.JalnorexLabel()
        Me.lblKamikiJunUriage = New Framework.UI.JalnorexLabel()
        Me.txtItaru4 = New Framework.UI.JalnorexDateTimeEditor2()
        Me.txtJi4 = New Framework.UI.JalnorexDateTimeEditor2()
        Me.txtItaru3 = New Framework.UI.JalnorexDateTimeEditor2()
        Me.txtJi3 = New Framework.UI.JalnorexDateTimeEditor2()
        Me.txtItaru2 = New Framework.UI.JalnorexDateTimeEditor2()
        Me.txtJi2 = New Framework.UI.JalnorexDateTimeEditor2()
        Me.txtItaru1 = New Framework.UI.JalnorexDateTimeEditor2()
        Me.txtJi1 = New Framework.UI.JalnorexDateTimeEditor2()
        Me.txtZeigakuKani4 = New Framework.UI.JalnorexNumericEditor()
        Me.txtZeigakuHonsoku4 = New Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLabel79 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel80 = New Framework.UI.JalnorexLabel()
        Me.txtZeigakuKani3 = New Framework.UI.JalnorexNumericEditor()
        Me.txtZeigakuHonsoku3 = New Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLabel77 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel78 = New Framework.UI.JalnorexLabel()
        Me.txtZeigakuKani2 = New Framework.UI.JalnorexNumericEditor()
        Me.txtZeigakuHonsoku2 = New Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLabel75 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel76 = New Framework.UI.JalnorexLabel()
        Me.txtZeigakuKani1 = New Framework.UI.JalnorexNumericEditor()
        Me.txtZeigakuHonsoku1 = New Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLabel54 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel67 = New Framework.UI.JalnorexLabel()
        Me.lblSetsubiToshi = New Framework.UI.JalnorexLabel()
        Me.JalnorexPanel5 = New Framework.UI.JalnorexPanel()
        Me.optKani4 = New Framework.UI.JalnorexRadioButton()
        Me.optMenzei4 = New Framework.UI.JalnorexRadioButton()
        Me.optHonsoku4 = New Framework.UI.JalnorexRadioButton()
        Me.txtTokkiJiko3 = New Framework.UI.JalnorexMultiLineTextBox()
        Me.txtTokkiJiko4 = New Framework.UI.JalnorexMultiLineTextBox()
        Me.txtTokkiJiko2 = New Framework.UI.JalnorexMultiLineTextBox()
        Me.txtTokkiJiko1 = New Framework.UI.JalnorexMultiLineTextBox()
        Me.txtKi4 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKi3 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKi2 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKi1 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKaribaraiShz4 = New Framework.UI.JalnorexNumericEditor()
        Me.txtSetsubiToshi4 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShire4 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKariukeShz4 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriage4 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKaribaraiShz3 = New Framework.UI.JalnorexNumericEditor()
        Me.txtSetsubiToshi3 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShire3 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKariukeShz3 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriage3 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKaribaraiShz2 = New Framework.UI.JalnorexNumericEditor()
        Me.txtSetsubiToshi2 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShire2 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKariukeShz2 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriage2 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKaribaraiShz1 = New Framework.UI.JalnorexNumericEditor()
        Me.txtSetsubiToshi1 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShire1 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKariukeShz1 = New Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriage1 = New Framework.UI.JalnorexNumericEditor()
        Me.chkDai5shu1 = New Framework.UI.JalnorexCheckEditor()
        Me.chkDai4shu1 = New Framework.UI.JalnorexCheckEditor()
        Me.chkDai3shu1 = New Framework.UI.JalnorexCheckEditor()
        Me.chkDai2shu1 = New Framework.UI.JalnorexCheckEditor()
        Me.chkDai1shu1 = New Framework.UI.JalnorexCheckEditor()
        Me.JalnorexLabel19 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel20 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel21 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel22 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel23 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel24 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel25 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel26 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel27 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel29 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel30 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel31 = New Framework.UI.JalnorexLabel()
        Me.chkDai5shu4 = New Framework.UI.JalnorexCheckEditor()
        Me.chkDai4shu4 = New Framework.UI.JalnorexCheckEditor()
        Me.chkDai3shu4 = New Framework.UI.JalnorexCheckEditor()
        Me.chkDai2shu4 = New Framework.UI.JalnorexCheckEditor()
        Me.chkDai1shu4 = New Framework.UI.JalnorexCheckEditor()
        Me.JalnorexLabel45 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel46 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel47 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel48 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel49 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel50 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel51 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel52 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel53 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel55 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel56 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel57 = New Framework.UI.JalnorexLabel()
        Me.chkDai5shu3 = New Framework.UI.JalnorexCheckEditor()
        Me.chkDai4shu3 = New Framework.UI.JalnorexCheckEditor()
        Me.chkDai3shu3 = New Framework.UI.JalnorexCheckEditor()
        Me.chkDai2shu3 = New Framework.UI.JalnorexCheckEditor()
        Me.chkDai1shu3 = New Framework.UI.JalnorexCheckEditor()
        Me.JalnorexLabel58 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel59 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel61 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel62 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel63 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel64 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel65 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel66 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel68 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel69 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel70 = New Framework.UI.JalnorexLabel()
        Me.chkDai5shu2 = New Framework.UI.JalnorexCheckEditor()
        Me.chkDai4shu2 = New Framework.UI.JalnorexCheckEditor()
        Me.chkDai3shu2 = New Framework.UI.JalnorexCheckEditor()
        Me.chkDai2shu2 = New Framework.UI.JalnorexCheckEditor()
        Me.chkDai1shu2 = New Framework.UI.JalnorexCheckEditor()
        Me.JalnorexLabel32 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel33 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel34 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel35 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel36 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel37 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel38 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel39 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel40 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel42 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel43 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel44 = New Framework.UI.JalnorexLabel()
        Me.lblZeigakuKani = New Framework.UI.JalnorexLabel()
        Me.lblYokunen = New Framework.UI.JalnorexLabel()
        Me.lblTonen = New Framework.UI.JalnorexLabel()
        Me.lblZennen = New Framework.UI.JalnorexLabel()
        Me.lblTokkiJiko = New Framework.UI.JalnorexLabel()
        Me.lblZeigakuHonsoku = New Framework.UI.JalnorexLabel()
        Me.lblKariBaraiShz = New Framework.UI.JalnorexLabel()
        Me.lblKariukeShz = New Framework.UI.JalnorexLabel()
        Me.lblKazeiUriage = New Framework.UI.JalnorexLabel()
        Me.lblKazeiKbn = New Framework.UI.JalnorexLabel()
        Me.lblGyoshuKbn = New Framework.UI.JalnorexLabel()
        Me.lblItaru = New Framework.UI.JalnorexLabel()
        Me.lblKi = New Framework.UI.JalnorexLabel()
        Me.lblShinkokuInfo = New Framework.UI.JalnorexLabel()
        Me.lblJi = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel60 = New Framework.UI.JalnorexLabel()
        Me.JalnorexPanel2 = New Framework.UI.JalnorexPanel()
        Me.optKani1 = New Framework.UI.JalnorexRadioButton()
        Me.optMenzei1 = New Framework.UI.JalnorexRadioButton()
        Me.optHonsoku1 = New Framework.UI.JalnorexRadioButton()
        Me.JalnorexPanel3 = New Framework.UI.JalnorexPanel()
        Me.optKani2 = New Framework.UI.JalnorexRadioButton()
        Me.optMenzei2 = New Framework.UI.JalnorexRadioButton()
        Me.optHonsoku2 = New Framework.UI.JalnorexRadioButton()
        Me.JalnorexPanel4 = New Framework.UI.JalnorexPanel()
        Me.optKani3 = New Framework.UI.JalnorexRadioButton()
        Me.optMenzei3 = New Framework.UI.JalnorexRadioButton()
        Me.optHonsoku3 = New Framework.UI.JalnorexRadioButton()
        Me.lblKazeiShire = New Framework.UI.JalnorexLabel()
        Me.lblKamikiKyuyoShiharaiGaku = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine1 = New Framework.UI.JalnorexLine()
        Me.cboHanteiTanto = New Framework.UI.JalnorexComboEditor()
        Me.lblHanteiTanto = New Framework.UI.JalnorexLabel()
        Me.lblHenkoYohi = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel74 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine2 = New Framework.UI.JalnorexLine()
        Me.JalnorexPanel6 = New Framework.UI.JalnorexPanel()
        Me.optYo = New Framework.UI.JalnorexRadioButton()
        Me.optHi = New Framework.UI.JalnorexRadioButton()
        Me.JalnorexLine3 = New Framework.UI.JalnorexLine()
        Me.pnlHanteiInfo = New Framework.UI.JalnorexPanel()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.WorkBook2.SuspendLayout()
        CType(Me.shtHonnendoInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKentouInfo.SuspendLayout()
        CType(Me.chkDai6shu4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai6shu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai6shu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai6shu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamikiKyuyoShiharaiGaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamikiKazeiUriage4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamikiKyuyoShiharaiGaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamikiKazeiUriage3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamikiKyuyoShiharaiGaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamikiKazeiUriage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamikiKyuyoShiharaiGaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamikiKazeiUriage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeigakuKani4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeigakuHonsoku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeigakuKani3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeigakuHonsoku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeigakuKani2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeigakuHonsoku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeigakuKani1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeigakuHonsoku1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JalnorexPanel5.SuspendLayout()
        CType(Me.txtKi4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaribaraiShz4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSetsubiToshi4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShire4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariukeShz4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriage4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaribaraiShz3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSetsubiToshi3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShire3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariukeShz3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriage3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaribaraiShz2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSetsubiToshi2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShire2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariukeShz2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaribaraiShz1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSetsubiToshi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShire1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariukeShz1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai5shu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai4shu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai3shu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai2shu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai1shu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai5shu4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai4shu4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai3shu4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai2shu4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai1shu4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai5shu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai4shu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai3shu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai2shu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai1shu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai5shu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai4shu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai3shu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai2shu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDai1shu2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JalnorexPanel2.SuspendLayout()
        Me.JalnorexPanel3.SuspendLayout()
        Me.JalnorexPanel4.SuspendLayout()
        CType(Me.cboHanteiTanto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JalnorexPanel6.SuspendLayout()
        Me.pnlHanteiInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexFunctionControl1
        '
        Me.JalnorexFunctionControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexFunctionControl1.F10KeyText = "確認へ"
        Me.JalnorexFunctionControl1.F10ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F11ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F12KeyText = "終了"
        Me.JalnorexFunctionControl1.F12ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F1ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F2ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F3ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F4Enabled = True
        Me.JalnorexFunctionControl1.F4ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F5ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F6ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F7ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F8ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F9ToolTipText = Nothing
        Me.JalnorexFunctionControl1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexFunctionControl1.Location = New System.Drawing.Point(0, 636)
        Me.JalnorexFunctionControl1.Name = "JalnorexFunctionControl1"
        Me.JalnorexFunctionControl1.SF12KeyText = "全終了"
        Me.JalnorexFunctionControl1.SF1Enabled = False
        Me.JalnorexFunctionControl1.Size = New System.Drawing.Size(1016, 38)
        Me.JalnorexFunctionControl1.TabIndex = 0
        Me.JalnorexFunctionControl1.TabStop = False
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.Location = New System.Drawing.Point(0, 674)
        Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"
        Me.JalnorexStatusBar1.Size = New System.Drawing.Size(1016, 22)
        Me.JalnorexStatusBar1.StatusPanelLoad = ""
        Me.JalnorexStatusBar1.TabIndex = 1
        '
        'JalnorexHeaderControl1
        '
        Me.JalnorexHeaderControl1.ActiveSubSystem = ""
        Me.JalnorexHeaderControl1.BackColor = System.Drawing.Color.White
        Me.JalnorexHeaderControl1.ColumnColor = System.Drawing.Color.White
        Me.JalnorexHeaderControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexHeaderControl1.IsDisplayBtnTodokede = False
        Me.JalnorexHeaderControl1.IsKanendo = False
        Me.JalnorexHeaderControl1.KanendoImage = Nothing
        Me.JalnorexHeaderControl1.KomonKubun = 1
        Me.JalnorexHeaderControl1.KomonName = ""
        Me.JalnorexHeaderControl1.KomonNumber = ""
        Me.JalnorexHeaderControl1.KubunColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexHeaderControl1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexHeaderControl1.Name = "JalnorexHeaderControl1"
        Me.JalnorexHeaderControl1.NendoFrom = ""
        Me.JalnorexHeaderControl1.NendoTo = ""
        Me.JalnorexHeaderControl1.Size = New System.Drawing.Size(1016, 36)
        Me.JalnorexHeaderControl1.SubSystemColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexHeaderControl1.TabIndex = 0
        Me.JalnorexHeaderControl1.TabStop = False
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = appearance2
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(5, 562)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(880, 74)
        Me.gpbKoteiGuide.TabIndex = 3
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.Location = New System.Drawing.Point(8, 8)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(864, 56)
        Me.lblKoteiGuide.TabIndex = 400
        '
        'lblKentouInfo
        '
        appearance3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        appearance3.TextHAlignAsString = "Left"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblKentouInfo.Appearance = appearance3
        Me.lblKentouInfo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblKentouInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKentouInfo.Location = New System.Drawing.Point(40, 37)
        Me.lblKentouInfo.Name = "lblKentouInfo"
        Me.lblKentouInfo.Size = New System.Drawing.Size(78, 15)
        Me.lblKentouInfo.TabIndex = 1
        Me.lblKentouInfo.Text = "検討情報"
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAffirmation.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAffirmation.Location = New System.Drawing.Point(910, 580)
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.Size = New System.Drawing.Size(88, 32)
        Me.btnAffirmation.TabIndex = 9
        Me.btnAffirmation.Text = "確認"
        Me.btnAffirmation.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblHanteiInfo
        '
        appearance4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        appearance4.TextHAlignAsString = "Left"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblHanteiInfo.Appearance = appearance4
        Me.lblHanteiInfo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblHanteiInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHanteiInfo.Location = New System.Drawing.Point(8, 3)
        Me.lblHanteiInfo.Name = "lblHanteiInfo"
        Me.lblHanteiInfo.Size = New System.Drawing.Size(96, 15)
        Me.lblHanteiInfo.TabIndex = 3
        Me.lblHanteiInfo.Text = "判定情報"
        '
        'lblHonnendoInfo
        '
        appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        appearance1.TextHAlignAsString = "Left"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblHonnendoInfo.Appearance = appearance1
        Me.lblHonnendoInfo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblHonnendoInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHonnendoInfo.Location = New System.Drawing.Point(40, 484)
        Me.lblHonnendoInfo.Name = "lblHonnendoInfo"
        Me.lblHonnendoInfo.Size = New System.Drawing.Size(96, 15)
        Me.lblHonnendoInfo.TabIndex = 2
        Me.lblHonnendoInfo.Text = "本年度情報"
        '
        'WorkBook2
        '
        Me.WorkBook2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WorkBook2.Controls.Add(Me.shtHonnendoInfo)
        Me.WorkBook2.Location = New System.Drawing.Point(46, 503)
        Me.WorkBook2.Name = "WorkBook2"
        Me.WorkBook2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.WorkBook2.ShowTabs = False
        Me.WorkBook2.Size = New System.Drawing.Size(598, 54)
        Me.WorkBook2.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.WorkBook2.TabIndex = 1
        '
        'shtHonnendoInfo
        '
        Me.shtHonnendoInfo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtHonnendoInfo.Data = CType(resources.GetObject("shtHonnendoInfo.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtHonnendoInfo.HoldBackColor = System.Drawing.Color.Empty
        Me.shtHonnendoInfo.HoldForeColor = System.Drawing.Color.Empty
        Me.shtHonnendoInfo.Location = New System.Drawing.Point(0, 0)
        Me.shtHonnendoInfo.Name = "shtHonnendoInfo"
        Me.shtHonnendoInfo.Size = New System.Drawing.Size(598, 54)
        Me.shtHonnendoInfo.TabIndex = 0
        Me.shtHonnendoInfo.TabStop = False
        '
        'pnlKentouInfo
        '
        Me.pnlKentouInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKentouInfo.Controls.Add(Me.chkDai6shu4)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai6shu3)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai6shu2)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai6shu1)
        Me.pnlKentouInfo.Controls.Add(Me.txtKamikiKyuyoShiharaiGaku4)
        Me.pnlKentouInfo.Controls.Add(Me.txtKamikiKazeiUriage4)
        Me.pnlKentouInfo.Controls.Add(Me.txtKamikiKyuyoShiharaiGaku3)
        Me.pnlKentouInfo.Controls.Add(Me.txtKamikiKazeiUriage3)
        Me.pnlKentouInfo.Controls.Add(Me.txtKamikiKyuyoShiharaiGaku2)
        Me.pnlKentouInfo.Controls.Add(Me.txtKamikiKazeiUriage2)
        Me.pnlKentouInfo.Controls.Add(Me.txtKamikiKyuyoShiharaiGaku1)
        Me.pnlKentouInfo.Controls.Add(Me.txtKamikiKazeiUriage1)
        Me.pnlKentouInfo.Controls.Add(Me.lblZenzennen)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel3)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel10)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel9)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel8)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel7)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel6)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel5)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel4)
        Me.pnlKentouInfo.Controls.Add(Me.lblKamikiJunUriage)
        Me.pnlKentouInfo.Controls.Add(Me.txtItaru4)
        Me.pnlKentouInfo.Controls.Add(Me.txtJi4)
        Me.pnlKentouInfo.Controls.Add(Me.txtItaru3)
        Me.pnlKentouInfo.Controls.Add(Me.txtJi3)
        Me.pnlKentouInfo.Controls.Add(Me.txtItaru2)
        Me.pnlKentouInfo.Controls.Add(Me.txtJi2)
        Me.pnlKentouInfo.Controls.Add(Me.txtItaru1)
        Me.pnlKentouInfo.Controls.Add(Me.txtJi1)
        Me.pnlKentouInfo.Controls.Add(Me.txtZeigakuKani4)
        Me.pnlKentouInfo.Controls.Add(Me.txtZeigakuHonsoku4)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel79)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel80)
        Me.pnlKentouInfo.Controls.Add(Me.txtZeigakuKani3)
        Me.pnlKentouInfo.Controls.Add(Me.txtZeigakuHonsoku3)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel77)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel78)
        Me.pnlKentouInfo.Controls.Add(Me.txtZeigakuKani2)
        Me.pnlKentouInfo.Controls.Add(Me.txtZeigakuHonsoku2)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel75)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel76)
        Me.pnlKentouInfo.Controls.Add(Me.txtZeigakuKani1)
        Me.pnlKentouInfo.Controls.Add(Me.txtZeigakuHonsoku1)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel54)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel67)
        Me.pnlKentouInfo.Controls.Add(Me.lblSetsubiToshi)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexPanel5)
        Me.pnlKentouInfo.Controls.Add(Me.txtTokkiJiko3)
        Me.pnlKentouInfo.Controls.Add(Me.txtTokkiJiko4)
        Me.pnlKentouInfo.Controls.Add(Me.txtTokkiJiko2)
        Me.pnlKentouInfo.Controls.Add(Me.txtTokkiJiko1)
        Me.pnlKentouInfo.Controls.Add(Me.txtKi4)
        Me.pnlKentouInfo.Controls.Add(Me.txtKi3)
        Me.pnlKentouInfo.Controls.Add(Me.txtKi2)
        Me.pnlKentouInfo.Controls.Add(Me.txtKi1)
        Me.pnlKentouInfo.Controls.Add(Me.txtKaribaraiShz4)
        Me.pnlKentouInfo.Controls.Add(Me.txtSetsubiToshi4)
        Me.pnlKentouInfo.Controls.Add(Me.txtKazeiShire4)
        Me.pnlKentouInfo.Controls.Add(Me.txtKariukeShz4)
        Me.pnlKentouInfo.Controls.Add(Me.txtKazeiUriage4)
        Me.pnlKentouInfo.Controls.Add(Me.txtKaribaraiShz3)
        Me.pnlKentouInfo.Controls.Add(Me.txtSetsubiToshi3)
        Me.pnlKentouInfo.Controls.Add(Me.txtKazeiShire3)
        Me.pnlKentouInfo.Controls.Add(Me.txtKariukeShz3)
        Me.pnlKentouInfo.Controls.Add(Me.txtKazeiUriage3)
        Me.pnlKentouInfo.Controls.Add(Me.txtKaribaraiShz2)
        Me.pnlKentouInfo.Controls.Add(Me.txtSetsubiToshi2)
        Me.pnlKentouInfo.Controls.Add(Me.txtKazeiShire2)
        Me.pnlKentouInfo.Controls.Add(Me.txtKariukeShz2)
        Me.pnlKentouInfo.Controls.Add(Me.txtKazeiUriage2)
        Me.pnlKentouInfo.Controls.Add(Me.txtKaribaraiShz1)
        Me.pnlKentouInfo.Controls.Add(Me.txtSetsubiToshi1)
        Me.pnlKentouInfo.Controls.Add(Me.txtKazeiShire1)
        Me.pnlKentouInfo.Controls.Add(Me.txtKariukeShz1)
        Me.pnlKentouInfo.Controls.Add(Me.txtKazeiUriage1)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai5shu1)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai4shu1)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai3shu1)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai2shu1)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai1shu1)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel19)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel20)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel21)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel22)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel23)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel24)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel25)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel26)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel27)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel29)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel30)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel31)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai5shu4)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai4shu4)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai3shu4)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai2shu4)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai1shu4)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel45)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel46)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel47)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel48)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel49)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel50)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel51)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel52)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel53)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel55)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel56)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel57)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai5shu3)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai4shu3)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai3shu3)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai2shu3)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai1shu3)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel58)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel59)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel61)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel62)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel63)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel64)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel65)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel66)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel68)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel69)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel70)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai5shu2)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai4shu2)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai3shu2)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai2shu2)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai1shu2)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel32)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel33)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel34)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel35)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel36)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel37)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel38)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel39)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel40)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel42)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel43)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel44)
        Me.pnlKentouInfo.Controls.Add(Me.lblZeigakuKani)
        Me.pnlKentouInfo.Controls.Add(Me.lblYokunen)
        Me.pnlKentouInfo.Controls.Add(Me.lblTonen)
        Me.pnlKentouInfo.Controls.Add(Me.lblZennen)
        Me.pnlKentouInfo.Controls.Add(Me.lblTokkiJiko)
        Me.pnlKentouInfo.Controls.Add(Me.lblZeigakuHonsoku)
        Me.pnlKentouInfo.Controls.Add(Me.lblKariBaraiShz)
        Me.pnlKentouInfo.Controls.Add(Me.lblKariukeShz)
        Me.pnlKentouInfo.Controls.Add(Me.lblKazeiUriage)
        Me.pnlKentouInfo.Controls.Add(Me.lblKazeiKbn)
        Me.pnlKentouInfo.Controls.Add(Me.lblGyoshuKbn)
        Me.pnlKentouInfo.Controls.Add(Me.lblItaru)
        Me.pnlKentouInfo.Controls.Add(Me.lblKi)
        Me.pnlKentouInfo.Controls.Add(Me.lblShinkokuInfo)
        Me.pnlKentouInfo.Controls.Add(Me.lblJi)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel60)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexPanel2)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexPanel3)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexPanel4)
        Me.pnlKentouInfo.Controls.Add(Me.lblKazeiShire)
        Me.pnlKentouInfo.Controls.Add(Me.lblKamikiKyuyoShiharaiGaku)
        Me.pnlKentouInfo.Location = New System.Drawing.Point(45, 53)
        Me.pnlKentouInfo.Name = "pnlKentouInfo"
        Me.pnlKentouInfo.Size = New System.Drawing.Size(936, 428)
        Me.pnlKentouInfo.TabIndex = 0
        '
        'chkDai6shu4
        '
        Me.chkDai6shu4.Location = New System.Drawing.Point(874, 134)
        Me.chkDai6shu4.Name = "chkDai6shu4"
        Me.chkDai6shu4.Size = New System.Drawing.Size(57, 16)
        Me.chkDai6shu4.TabIndex = 126
        Me.chkDai6shu4.Text = "第6種"
        Me.chkDai6shu4.Visible = False
        '
        'chkDai6shu3
        '
        Me.chkDai6shu3.Location = New System.Drawing.Point(675, 134)
        Me.chkDai6shu3.Name = "chkDai6shu3"
        Me.chkDai6shu3.Size = New System.Drawing.Size(57, 16)
        Me.chkDai6shu3.TabIndex = 94
        Me.chkDai6shu3.Text = "第6種"
        Me.chkDai6shu3.Visible = False
        '
        'chkDai6shu2
        '
        Me.chkDai6shu2.Location = New System.Drawing.Point(472, 134)
        Me.chkDai6shu2.Name = "chkDai6shu2"
        Me.chkDai6shu2.Size = New System.Drawing.Size(57, 16)
        Me.chkDai6shu2.TabIndex = 62
        Me.chkDai6shu2.Text = "第6種"
        Me.chkDai6shu2.Visible = False
        '
        'chkDai6shu1
        '
        Me.chkDai6shu1.Location = New System.Drawing.Point(269, 134)
        Me.chkDai6shu1.Name = "chkDai6shu1"
        Me.chkDai6shu1.Size = New System.Drawing.Size(57, 16)
        Me.chkDai6shu1.TabIndex = 22
        Me.chkDai6shu1.Text = "第6種"
        Me.chkDai6shu1.Visible = False
        '
        'txtKamikiKyuyoShiharaiGaku4
        '
        Me.txtKamikiKyuyoShiharaiGaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
