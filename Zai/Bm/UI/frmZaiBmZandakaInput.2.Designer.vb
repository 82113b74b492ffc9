Partial Class frmZaiBmZandakaInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    ' コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CustomToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiBmZandakaInput))
        Dim CustomToolTipDataCollection2 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpbInputStyle = New Framework.UI.JalnorexGroupBox()
        Me.optInputStyle1 = New Framework.UI.JalnorexRadioButton()
        Me.optInputStyle0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbKiKbn = New Framework.UI.JalnorexGroupBox()
        Me.lblMonth = New Framework.UI.JalnorexLabel()
        Me.lblShiwakeInputKaishiTsuki = New Framework.UI.JalnorexLabel()
        Me.lblShiwakeInputKaishi = New Framework.UI.JalnorexLabel()
        Me.cboKiKbn = New Framework.UI.JalnorexComboEditor()
        Me.gpbInputMethod = New Framework.UI.JalnorexGroupBox()
        Me.uclKeikaTsuki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.lblKeikaTsukiTanni = New Framework.UI.JalnorexLabel()
        Me.lblKeikaTsuki = New Framework.UI.JalnorexLabel()
        Me.pnlInputTanni = New Framework.UI.JalnorexPanel()
        Me.optInputTanni1 = New Framework.UI.JalnorexRadioButton()
        Me.optInputTanni0 = New Framework.UI.JalnorexRadioButton()
        Me.pnlCursorIdoSettei = New Framework.UI.JalnorexPanel()
        Me.optCursorIdoSettei1 = New Framework.UI.JalnorexRadioButton()
        Me.optCursorIdoSettei0 = New Framework.UI.JalnorexRadioButton()
        Me.dgdBumonKamokuZandakaTsuki = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtBumonKamokuZandakaTsuki = New Framework.UI.JalnorexSheetEx()
        Me.dgdBumonKamokuZandakaRengetsu = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtBumonKamokuZandakaRengetsu = New Framework.UI.JalnorexSheetEx()
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclAtamadashiKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.uclAtamadashiKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclBumon = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.lblBumonName = New Framework.UI.JalnorexLabel()
        CType(Me.gpbInputStyle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInputStyle.SuspendLayout()
        CType(Me.gpbKiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKiKbn.SuspendLayout()
        CType(Me.cboKiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbInputMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInputMethod.SuspendLayout()
        Me.pnlInputTanni.SuspendLayout()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.dgdBumonKamokuZandakaTsuki.SuspendLayout()
        CType(Me.shtBumonKamokuZandakaTsuki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdBumonKamokuZandakaRengetsu.SuspendLayout()
        CType(Me.shtBumonKamokuZandakaRengetsu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F11KeyText = "科目ｺｰﾄﾞへ"
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 8
        '
        'gpbInputStyle
        '
        Me.gpbInputStyle.Controls.Add(Me.optInputStyle1)
        Me.gpbInputStyle.Controls.Add(Me.optInputStyle0)
        Me.gpbInputStyle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbInputStyle.HeaderAppearance = Appearance1
        Me.gpbInputStyle.Location = New System.Drawing.Point(16, 80)
        Me.gpbInputStyle.Name = "gpbInputStyle"
        Me.gpbInputStyle.Size = New System.Drawing.Size(120, 88)
        Me.gpbInputStyle.TabIndex = 1
        Me.gpbInputStyle.Text = "入力形式"
        '
        'optInputStyle1
        '
        Me.optInputStyle1.Location = New System.Drawing.Point(16, 56)
        Me.optInputStyle1.Name = "optInputStyle1"
        Me.optInputStyle1.Size = New System.Drawing.Size(88, 20)
        Me.optInputStyle1.TabIndex = 1
        Me.optInputStyle1.Text = "連月入力"
        '
        'optInputStyle0
        '
        Me.optInputStyle0.Checked = True
        Me.optInputStyle0.Location = New System.Drawing.Point(16, 24)
        Me.optInputStyle0.Name = "optInputStyle0"
        Me.optInputStyle0.Size = New System.Drawing.Size(88, 20)
        Me.optInputStyle0.TabIndex = 0
        Me.optInputStyle0.TabStop = True
        Me.optInputStyle0.Text = "月別入力"
        '
        'gpbKiKbn
        '
        Me.gpbKiKbn.Controls.Add(Me.lblMonth)
        Me.gpbKiKbn.Controls.Add(Me.lblShiwakeInputKaishiTsuki)
        Me.gpbKiKbn.Controls.Add(Me.lblShiwakeInputKaishi)
        Me.gpbKiKbn.Controls.Add(Me.cboKiKbn)
        Me.gpbKiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance9.ForeColor = System.Drawing.Color.Blue
        Me.gpbKiKbn.HeaderAppearance = Appearance9
        Me.gpbKiKbn.Location = New System.Drawing.Point(144, 80)
        Me.gpbKiKbn.Name = "gpbKiKbn"
        Me.gpbKiKbn.Size = New System.Drawing.Size(320, 88)
        Me.gpbKiKbn.TabIndex = 2
        Me.gpbKiKbn.Text = "入力年月"
        '
        'lblMonth
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblMonth.Appearance = Appearance2
        Me.lblMonth.Location = New System.Drawing.Point(280, 56)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Size = New System.Drawing.Size(32, 20)
        Me.lblMonth.TabIndex = 3
        Me.lblMonth.Text = "月）"
        '
        'lblShiwakeInputKaishiTsuki
        '
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblShiwakeInputKaishiTsuki.Appearance = Appearance4
        Me.lblShiwakeInputKaishiTsuki.Location = New System.Drawing.Point(257, 55)
        Me.lblShiwakeInputKaishiTsuki.Name = "lblShiwakeInputKaishiTsuki"
        Me.lblShiwakeInputKaishiTsuki.Size = New System.Drawing.Size(24, 20)
        Me.lblShiwakeInputKaishiTsuki.TabIndex = 1
        '
        'lblShiwakeInputKaishi
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblShiwakeInputKaishi.Appearance = Appearance6
        Me.lblShiwakeInputKaishi.Location = New System.Drawing.Point(168, 56)
        Me.lblShiwakeInputKaishi.Name = "lblShiwakeInputKaishi"
        Me.lblShiwakeInputKaishi.Size = New System.Drawing.Size(104, 20)
        Me.lblShiwakeInputKaishi.TabIndex = 2
        Me.lblShiwakeInputKaishi.Text = "（仕訳開始月："
        '
        'cboKiKbn
        '
        Me.cboKiKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboKiKbn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cboKiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKiKbn.DropDownWidth = 208
        Me.cboKiKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKiKbn.Location = New System.Drawing.Point(16, 24)
        Me.cboKiKbn.Name = "cboKiKbn"
        Me.cboKiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboKiKbn.Size = New System.Drawing.Size(288, 20)
        Me.cboKiKbn.TabIndex = 0
        Me.cboKiKbn.Value = ""
        '
        'gpbInputMethod
        '
        Me.gpbInputMethod.Controls.Add(Me.uclKeikaTsuki)
        Me.gpbInputMethod.Controls.Add(Me.lblKeikaTsukiTanni)
        Me.gpbInputMethod.Controls.Add(Me.lblKeikaTsuki)
        Me.gpbInputMethod.Controls.Add(Me.pnlInputTanni)
        Me.gpbInputMethod.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance15.ForeColor = System.Drawing.Color.Blue
        Me.gpbInputMethod.HeaderAppearance = Appearance15
        Me.gpbInputMethod.Location = New System.Drawing.Point(472, 80)
        Me.gpbInputMethod.Name = "gpbInputMethod"
        Me.gpbInputMethod.Size = New System.Drawing.Size(280, 88)
        Me.gpbInputMethod.TabIndex = 3
        Me.gpbInputMethod.Text = "入力方法"
        '
        'uclKeikaTsuki
        '
        Me.uclKeikaTsuki.GuideData = Nothing
        Me.uclKeikaTsuki.IsDrawGuideFlg = False
        Me.uclKeikaTsuki.Location = New System.Drawing.Point(152, 24)
        Me.uclKeikaTsuki.Modified = False
        Me.uclKeikaTsuki.Name = "uclKeikaTsuki"
        Me.uclKeikaTsuki.Size = New System.Drawing.Size(24, 20)
        Me.uclKeikaTsuki.TabIndex = 0
        Me.uclKeikaTsuki.Value = Nothing
        '
        'lblKeikaTsukiTanni
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKeikaTsukiTanni.Appearance = Appearance16
        Me.lblKeikaTsukiTanni.Location = New System.Drawing.Point(176, 24)
        Me.lblKeikaTsukiTanni.Name = "lblKeikaTsukiTanni"
        Me.lblKeikaTsukiTanni.Size = New System.Drawing.Size(20, 20)
        Me.lblKeikaTsukiTanni.TabIndex = 4
        Me.lblKeikaTsukiTanni.Text = "月"
        '
        'lblKeikaTsuki
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKeikaTsuki.Appearance = Appearance17
        Me.lblKeikaTsuki.Location = New System.Drawing.Point(16, 24)
        Me.lblKeikaTsuki.Name = "lblKeikaTsuki"
        Me.lblKeikaTsuki.Size = New System.Drawing.Size(128, 20)
        Me.lblKeikaTsuki.TabIndex = 3
        Me.lblKeikaTsuki.Text = "経過月の残高入力"
        '
        'pnlInputTanni
        '
        Me.pnlInputTanni.Controls.Add(Me.optInputTanni1)
        Me.pnlInputTanni.Controls.Add(Me.optInputTanni0)
        Me.pnlInputTanni.Location = New System.Drawing.Point(208, 24)
        Me.pnlInputTanni.Name = "pnlInputTanni"
        Me.pnlInputTanni.Size = New System.Drawing.Size(64, 56)
        Me.pnlInputTanni.TabIndex = 1
        '
        'optInputTanni1
        '
        Me.optInputTanni1.Checked = True
        Me.optInputTanni1.Location = New System.Drawing.Point(0, 32)
        Me.optInputTanni1.Name = "optInputTanni1"
        Me.optInputTanni1.Size = New System.Drawing.Size(56, 20)
        Me.optInputTanni1.TabIndex = 1
        Me.optInputTanni1.TabStop = True
        Me.optInputTanni1.Text = "残高"
        '
        'optInputTanni0
        '
        Me.optInputTanni0.Location = New System.Drawing.Point(0, 0)
        Me.optInputTanni0.Name = "optInputTanni0"
        Me.optInputTanni0.Size = New System.Drawing.Size(56, 20)
        Me.optInputTanni0.TabIndex = 0
        Me.optInputTanni0.Text = "発生"
        '
        'pnlCursorIdoSettei
        '
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
        Me.pnlCursorIdoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(720, 176)
        Me.pnlCursorIdoSettei.Name = "pnlCursorIdoSettei"
        Me.pnlCursorIdoSettei.Size = New System.Drawing.Size(168, 20)
        Me.pnlCursorIdoSettei.TabIndex = 5
        Me.pnlCursorIdoSettei.Visible = False
        '
        'optCursorIdoSettei1
        '
        Me.optCursorIdoSettei1.Location = New System.Drawing.Point(88, 0)
        Me.optCursorIdoSettei1.Name = "optCursorIdoSettei1"
        Me.optCursorIdoSettei1.Size = New System.Drawing.Size(72, 20)
        Me.optCursorIdoSettei1.TabIndex = 1
        Me.optCursorIdoSettei1.Text = "縦移動"
        '
        'optCursorIdoSettei0
        '
        Me.optCursorIdoSettei0.Checked = True
        Me.optCursorIdoSettei0.Location = New System.Drawing.Point(8, 0)
        Me.optCursorIdoSettei0.Name = "optCursorIdoSettei0"
        Me.optCursorIdoSettei0.Size = New System.Drawing.Size(72, 20)
        Me.optCursorIdoSettei0.TabIndex = 0
        Me.optCursorIdoSettei0.TabStop = True
        Me.optCursorIdoSettei0.Text = "横移動"
        '
        'dgdBumonKamokuZandakaTsuki
        '
        Me.dgdBumonKamokuZandakaTsuki.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdBumonKamokuZandakaTsuki.Controls.Add(Me.shtBumonKamokuZandakaTsuki)
        Me.dgdBumonKamokuZandakaTsuki.KeepHighlighted = False
        Me.dgdBumonKamokuZandakaTsuki.Location = New System.Drawing.Point(16, 200)
        Me.dgdBumonKamokuZandakaTsuki.Name = "dgdBumonKamokuZandakaTsuki"
        Me.dgdBumonKamokuZandakaTsuki.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdBumonKamokuZandakaTsuki.ShowTabs = False
        Me.dgdBumonKamokuZandakaTsuki.Size = New System.Drawing.Size(725, 344)
        Me.dgdBumonKamokuZandakaTsuki.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdBumonKamokuZandakaTsuki.TabIndex = 6
        '
        'shtBumonKamokuZandakaTsuki
        '
        Me.shtBumonKamokuZandakaTsuki.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtBumonKamokuZandakaTsuki.CustomToolTipInfo = CustomToolTipDataCollection1
        Me.shtBumonKamokuZandakaTsuki.Data = CType(resources.GetObject("shtBumonKamokuZandakaTsuki.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtBumonKamokuZandakaTsuki.HelpKind = Framework.Data.FwkConst.SheetHelpKind.Undefined
        Me.shtBumonKamokuZandakaTsuki.HoldBackColor = System.Drawing.Color.Empty
        Me.shtBumonKamokuZandakaTsuki.HoldForeColor = System.Drawing.Color.Empty
        Me.shtBumonKamokuZandakaTsuki.Location = New System.Drawing.Point(2, 2)
        Me.shtBumonKamokuZandakaTsuki.Name = "shtBumonKamokuZandakaTsuki"
        Me.shtBumonKamokuZandakaTsuki.Size = New System.Drawing.Size(704, 340)
        Me.shtBumonKamokuZandakaTsuki.TabIndex = 6
        Me.shtBumonKamokuZandakaTsuki.ToolTipDisplayPositionLowerRate = CType(0D, Decimal)
        '
        'dgdBumonKamokuZandakaRengetsu
        '
        Me.dgdBumonKamokuZandakaRengetsu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgdBumonKamokuZandakaRengetsu.Controls.Add(Me.shtBumonKamokuZandakaRengetsu)
        Me.dgdBumonKamokuZandakaRengetsu.KeepHighlighted = False
        Me.dgdBumonKamokuZandakaRengetsu.Location = New System.Drawing.Point(16, 200)
        Me.dgdBumonKamokuZandakaRengetsu.Name = "dgdBumonKamokuZandakaRengetsu"
        Me.dgdBumonKamokuZandakaRengetsu.ShowTabs = False
        Me.dgdBumonKamokuZandakaRengetsu.Size = New System.Drawing.Size(877, 341)
        Me.dgdBumonKamokuZandakaRengetsu.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdBumonKamokuZandakaRengetsu.TabIndex = 7
        Me.dgdBumonKamokuZandakaRengetsu.Visible = False
        '
        'shtBumonKamokuZandakaRengetsu
        '
        Me.shtBumonKamokuZandakaRengetsu.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtBumonKamokuZandakaRengetsu.CustomToolTipInfo = CustomToolTipDataCollection2
        Me.shtBumonKamokuZandakaRengetsu.Data = CType(resources.GetObject("shtBumonKamokuZandakaRengetsu.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtBumonKamokuZandakaRengetsu.HelpKind = Framework.Data.FwkConst.SheetHelpKind.Undefined
        Me.shtBumonKamokuZandakaRengetsu.HoldBackColor = System.Drawing.Color.Empty
        Me.shtBumonKamokuZandakaRengetsu.HoldForeColor = System.Drawing.Color.Empty
        Me.shtBumonKamokuZandakaRengetsu.Location = New System.Drawing.Point(2, 2)
        Me.shtBumonKamokuZandakaRengetsu.Name = "shtBumonKamokuZandakaRengetsu"
        Me.shtBumonKamokuZandakaRengetsu.Size = New System.Drawing.Size(856, 320)
        Me.shtBumonKamokuZandakaRengetsu.TabIndex = 7
        Me.shtBumonKamokuZandakaRengetsu.ToolTipDisplayPositionLowerRate = CType(0D, Decimal)
        '
        'uclCursorIdoSettei
        '
        Me.uclCursorIdoSettei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclCursorIdoSettei.Location = New System.Drawing.Point(568, 176)
        Me.uclCursorIdoSettei.Name = "uclCursorIdoSettei"
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(152, 20)
        Me.uclCursorIdoSettei.TabIndex = 14
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        Me.uclCursorIdoSettei.Visible = False
        '
        'uclAtamadashiKamokuCode
        '
        Me.uclAtamadashiKamokuCode.GuideData = Nothing
        Me.uclAtamadashiKamokuCode.IsUseBumonOnlyFlg = True
        Me.uclAtamadashiKamokuCode.Location = New System.Drawing.Point(112, 176)
        Me.uclAtamadashiKamokuCode.Modified = False
        Me.uclAtamadashiKamokuCode.Name = "uclAtamadashiKamokuCode"
        Me.uclAtamadashiKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.uclAtamadashiKamokuCode.TabIndex = 4
        '
        'uclAtamadashiKamoku
        '
        Me.uclAtamadashiKamoku.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclAtamadashiKamoku.Location = New System.Drawing.Point(16, 176)
        Me.uclAtamadashiKamoku.Name = "uclAtamadashiKamoku"
        Me.uclAtamadashiKamoku.Size = New System.Drawing.Size(88, 20)
        Me.uclAtamadashiKamoku.TabIndex = 62
        Me.uclAtamadashiKamoku.TabStop = False
        Me.uclAtamadashiKamoku.Text = "科目コード"
        '
        'uclBumon
        '
        Me.uclBumon.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBumon.Location = New System.Drawing.Point(16, 48)
        Me.uclBumon.Name = "uclBumon"
        Me.uclBumon.Size = New System.Drawing.Size(88, 20)
        Me.uclBumon.TabIndex = 63
        Me.uclBumon.TabStop = False
        Me.uclBumon.Text = "部門コード"
        '
        'uclBumonCode
        '
        Me.uclBumonCode.BumonLevel = 0
        Me.uclBumonCode.GuideData = Nothing
        Me.uclBumonCode.IsHasseiBumon = False
        Me.uclBumonCode.IsKyotsuhiBumon = False
        Me.uclBumonCode.IsNinniShukeisaki = False
        Me.uclBumonCode.Location = New System.Drawing.Point(112, 48)
        Me.uclBumonCode.Modified = False
        Me.uclBumonCode.Name = "uclBumonCode"
        Me.uclBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclBumonCode.TabIndex = 0
        '
        'lblBumonName
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblBumonName.Appearance = Appearance19
        Me.lblBumonName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBumonName.Location = New System.Drawing.Point(160, 48)
        Me.lblBumonName.Name = "lblBumonName"
        Me.lblBumonName.Size = New System.Drawing.Size(240, 20)
        Me.lblBumonName.TabIndex = 64
        '
        'frmZaiBmZandakaInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblBumonName)
        Me.Controls.Add(Me.uclBumonCode)
        Me.Controls.Add(Me.uclBumon)
        Me.Controls.Add(Me.uclAtamadashiKamoku)
        Me.Controls.Add(Me.uclAtamadashiKamokuCode)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.dgdBumonKamokuZandakaTsuki)
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.Controls.Add(Me.gpbInputMethod)
        Me.Controls.Add(Me.gpbKiKbn)
        Me.Controls.Add(Me.gpbInputStyle)
        Me.Controls.Add(Me.dgdBumonKamokuZandakaRengetsu)
        Me.Name = "frmZaiBmZandakaInput"
        Me.Text = "部門別残高登録・訂正"
        Me.UseExclusion = True
        Me.UsePastNoEdit = True
        Me.Controls.SetChildIndex(Me.dgdBumonKamokuZandakaRengetsu, 0)
        Me.Controls.SetChildIndex(Me.gpbInputStyle, 0)
        Me.Controls.SetChildIndex(Me.gpbKiKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbInputMethod, 0)
        Me.Controls.SetChildIndex(Me.pnlCursorIdoSettei, 0)
        Me.Controls.SetChildIndex(Me.dgdBumonKamokuZandakaTsuki, 0)
        Me.Controls.SetChildIndex(Me.uclCursorIdoSettei, 0)
        Me.Controls.SetChildIndex(Me.uclAtamadashiKamokuCode, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.uclAtamadashiKamoku, 0)
        Me.Controls.SetChildIndex(Me.uclBumon, 0)
        Me.Controls.SetChildIndex(Me.uclBumonCode, 0)
        Me.Controls.SetChildIndex(Me.lblBumonName, 0)
        CType(Me.gpbInputStyle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInputStyle.ResumeLayout(False)
        CType(Me.gpbKiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKiKbn.ResumeLayout(False)
        CType(Me.cboKiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbInputMethod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInputMethod.ResumeLayout(False)
        Me.pnlInputTanni.ResumeLayout(False)
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.dgdBumonKamokuZandakaTsuki.ResumeLayout(False)
        CType(Me.shtBumonKamokuZandakaTsuki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdBumonKamokuZandakaRengetsu.ResumeLayout(False)
        CType(Me.shtBumonKamokuZandakaRengetsu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
