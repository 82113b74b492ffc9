Option Strict Off
Option Explicit On

Partial Public Class frmZaiMsZandakaInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager
        Dim SheetToolTipDataCollection19 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection
        resources = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiMsZandakaInput))
        Dim SheetToolTipDataCollection18 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection
        Me.gpbInputStyle = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optInputStyle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optInputStyle0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbKiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.lblShiwakeInputKaishiTsuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShiwakeInputKaishi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.cboKiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.gpbInputMethod = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.uclKeikaTsuki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.lblKeikaTsukiTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlInputTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optInputTanni1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optInputTanni0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlInputMethod = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optInputMethod1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optInputMethod0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlKamokuZandakaTsuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblKarikataTotalGaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKashikataTotalGaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKarikataTotalGaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKashikataTotalGaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.dgdKamokuZandakaTsuki = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtKamokuZandakaTsuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.dgdKamokuZandakaRengetsu = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtKamokuZandakaRengetsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclAtamadashiKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.uclAtamadashiKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        CType(Me.gpbInputStyle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInputStyle.SuspendLayout()
        CType(Me.gpbKiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKiKbn.SuspendLayout()
        CType(Me.cboKiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbInputMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInputMethod.SuspendLayout()
        Me.pnlInputTanni.SuspendLayout()
        Me.pnlInputMethod.SuspendLayout()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.pnlKamokuZandakaTsuki.SuspendLayout()
        CType(Me.txtSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKashikataTotalGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKarikataTotalGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdKamokuZandakaTsuki.SuspendLayout()
        CType(Me.shtKamokuZandakaTsuki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdKamokuZandakaRengetsu.SuspendLayout()
        CType(Me.shtKamokuZandakaRengetsu, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.uclBaseFunction.F6KeyText = "補助登録"
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.TabIndex = 9
        '
        'gpbInputStyle
        '
        Me.gpbInputStyle.Controls.Add(Me.optInputStyle1)
        Me.gpbInputStyle.Controls.Add(Me.optInputStyle0)
        Me.gpbInputStyle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance20.ForeColor = System.Drawing.Color.Blue
        Me.gpbInputStyle.HeaderAppearance = Appearance20
        Me.gpbInputStyle.Location = New System.Drawing.Point(16, 48)
        Me.gpbInputStyle.Name = "gpbInputStyle"
        Me.gpbInputStyle.Size = New System.Drawing.Size(120, 88)
        Me.gpbInputStyle.TabIndex = 0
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
        Me.gpbKiKbn.Controls.Add(Me.lblShiwakeInputKaishiTsuki)
        Me.gpbKiKbn.Controls.Add(Me.lblMonth)
        Me.gpbKiKbn.Controls.Add(Me.lblShiwakeInputKaishi)
        Me.gpbKiKbn.Controls.Add(Me.cboKiKbn)
        Me.gpbKiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance7.ForeColor = System.Drawing.Color.Blue
        Me.gpbKiKbn.HeaderAppearance = Appearance7
        Me.gpbKiKbn.Location = New System.Drawing.Point(144, 48)
        Me.gpbKiKbn.Name = "gpbKiKbn"
        Me.gpbKiKbn.Size = New System.Drawing.Size(320, 88)
        Me.gpbKiKbn.TabIndex = 1
        Me.gpbKiKbn.Text = "入力年月"
        '
        'lblShiwakeInputKaishiTsuki
        '
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblShiwakeInputKaishiTsuki.Appearance = Appearance3
        Me.lblShiwakeInputKaishiTsuki.Location = New System.Drawing.Point(257, 55)
        Me.lblShiwakeInputKaishiTsuki.Name = "lblShiwakeInputKaishiTsuki"
        Me.lblShiwakeInputKaishiTsuki.Size = New System.Drawing.Size(24, 20)
        Me.lblShiwakeInputKaishiTsuki.TabIndex = 1
        '
        'lblMonth
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblMonth.Appearance = Appearance4
        Me.lblMonth.Location = New System.Drawing.Point(280, 56)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Size = New System.Drawing.Size(32, 20)
        Me.lblMonth.TabIndex = 3
        Me.lblMonth.Text = "月）"
        '
        'lblShiwakeInputKaishi
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblShiwakeInputKaishi.Appearance = Appearance5
        Me.lblShiwakeInputKaishi.Location = New System.Drawing.Point(168, 56)
        Me.lblShiwakeInputKaishi.Name = "lblShiwakeInputKaishi"
        Me.lblShiwakeInputKaishi.Size = New System.Drawing.Size(104, 20)
        Me.lblShiwakeInputKaishi.TabIndex = 2
        Me.lblShiwakeInputKaishi.Text = "（仕訳開始月："
        '
        'cboKiKbn
        '
        Me.cboKiKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Xp
        Me.cboKiKbn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cboKiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKiKbn.DropDownWidth = 208
        Me.cboKiKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKiKbn.Location = New System.Drawing.Point(16, 24)
        Me.cboKiKbn.Name = "cboKiKbn"
        Me.cboKiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToPreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.cboKiKbn.Size = New System.Drawing.Size(288, 20)
        Me.cboKiKbn.TabIndex = 0
        Me.cboKiKbn.Value = ""
        '
        'gpbInputMethod
        '
        Me.gpbInputMethod.Controls.Add(Me.uclKeikaTsuki)
        Me.gpbInputMethod.Controls.Add(Me.lblKeikaTsukiTanni)
        Me.gpbInputMethod.Controls.Add(Me.pnlInputTanni)
        Me.gpbInputMethod.Controls.Add(Me.pnlInputMethod)
        Me.gpbInputMethod.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbInputMethod.HeaderAppearance = Appearance1
        Me.gpbInputMethod.Location = New System.Drawing.Point(472, 48)
        Me.gpbInputMethod.Name = "gpbInputMethod"
        Me.gpbInputMethod.Size = New System.Drawing.Size(296, 88)
        Me.gpbInputMethod.TabIndex = 2
        Me.gpbInputMethod.Text = "入力方法"
        '
        'uclKeikaTsuki
        '
        Me.uclKeikaTsuki.GuideData = Nothing
        Me.uclKeikaTsuki.IsDrawGuideFlg = False
        Me.uclKeikaTsuki.Location = New System.Drawing.Point(168, 56)
        Me.uclKeikaTsuki.Modified = False
        Me.uclKeikaTsuki.Name = "uclKeikaTsuki"
        Me.uclKeikaTsuki.Size = New System.Drawing.Size(24, 20)
        Me.uclKeikaTsuki.TabIndex = 1
        Me.uclKeikaTsuki.Value = Nothing
        Me.uclKeikaTsuki.ZeroValid = True
        '
        'lblKeikaTsukiTanni
        '
        Me.lblKeikaTsukiTanni.Location = New System.Drawing.Point(193, 58)
        Me.lblKeikaTsukiTanni.Name = "lblKeikaTsukiTanni"
        Me.lblKeikaTsukiTanni.Size = New System.Drawing.Size(20, 20)
        Me.lblKeikaTsukiTanni.TabIndex = 3
        Me.lblKeikaTsukiTanni.Text = "月"
        '
        'pnlInputTanni
        '
        Me.pnlInputTanni.Controls.Add(Me.optInputTanni1)
        Me.pnlInputTanni.Controls.Add(Me.optInputTanni0)
        Me.pnlInputTanni.Location = New System.Drawing.Point(224, 24)
        Me.pnlInputTanni.Name = "pnlInputTanni"
        Me.pnlInputTanni.Size = New System.Drawing.Size(64, 56)
        Me.pnlInputTanni.TabIndex = 2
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
        'pnlInputMethod
        '
        Me.pnlInputMethod.Controls.Add(Me.optInputMethod1)
        Me.pnlInputMethod.Controls.Add(Me.optInputMethod0)
        Me.pnlInputMethod.Location = New System.Drawing.Point(16, 24)
        Me.pnlInputMethod.Name = "pnlInputMethod"
        Me.pnlInputMethod.Size = New System.Drawing.Size(160, 56)
        Me.pnlInputMethod.TabIndex = 0
        '
        'optInputMethod1
        '
        Me.optInputMethod1.Location = New System.Drawing.Point(0, 32)
        Me.optInputMethod1.Name = "optInputMethod1"
        Me.optInputMethod1.Size = New System.Drawing.Size(152, 20)
        Me.optInputMethod1.TabIndex = 1
        Me.optInputMethod1.Text = "経過月の残高入力"
        '
        'optInputMethod0
        '
        Me.optInputMethod0.Checked = True
        Me.optInputMethod0.Location = New System.Drawing.Point(0, 0)
        Me.optInputMethod0.Name = "optInputMethod0"
        Me.optInputMethod0.Size = New System.Drawing.Size(120, 20)
        Me.optInputMethod0.TabIndex = 0
        Me.optInputMethod0.TabStop = True
        Me.optInputMethod0.Text = "開始残高入力"
        '
        'pnlCursorIdoSettei
        '
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
        Me.pnlCursorIdoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(632, 144)
        Me.pnlCursorIdoSettei.Name = "pnlCursorIdoSettei"
        Me.pnlCursorIdoSettei.Size = New System.Drawing.Size(168, 20)
        Me.pnlCursorIdoSettei.TabIndex = 6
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
        'pnlKamokuZandakaTsuki
        '
        Me.pnlKamokuZandakaTsuki.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlKamokuZandakaTsuki.Controls.Add(Me.lblKarikataTotalGaku)
        Me.pnlKamokuZandakaTsuki.Controls.Add(Me.txtSagaku)
        Me.pnlKamokuZandakaTsuki.Controls.Add(Me.txtKashikataTotalGaku)
        Me.pnlKamokuZandakaTsuki.Controls.Add(Me.txtKarikataTotalGaku)
        Me.pnlKamokuZandakaTsuki.Controls.Add(Me.lblSagaku)
        Me.pnlKamokuZandakaTsuki.Controls.Add(Me.lblKashikataTotalGaku)
        Me.pnlKamokuZandakaTsuki.Location = New System.Drawing.Point(264, 512)
        Me.pnlKamokuZandakaTsuki.Name = "pnlKamokuZandakaTsuki"
        Me.pnlKamokuZandakaTsuki.Size = New System.Drawing.Size(458, 41)
        Me.pnlKamokuZandakaTsuki.TabIndex = KessanTsuki
        '
        'lblKarikataTotalGaku
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKarikataTotalGaku.Appearance = Appearance2
        Me.lblKarikataTotalGaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKarikataTotalGaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKarikataTotalGaku.Location = New System.Drawing.Point(0, 0)
        Me.lblKarikataTotalGaku.Name = "lblKarikataTotalGaku"
        Me.lblKarikataTotalGaku.Size = New System.Drawing.Size(152, 20)
        Me.lblKarikataTotalGaku.TabIndex = 0
        Me.lblKarikataTotalGaku.Text = "借方合計"
        '
        'txtSagaku
        '
        Me.txtSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtSagaku.Location = New System.Drawing.Point(306, 21)
        Me.txtSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSagaku.Name = "txtSagaku"
        Me.txtSagaku.ReadOnly = True
        Me.txtSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToPreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtSagaku.Size = New System.Drawing.Size(152, 20)
        Me.txtSagaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonStyle.SpinButtons, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSagaku.TabIndex = 15
        Me.txtSagaku.TabStop = False
        Me.txtSagaku.Value = Nothing
        '
        'txtKashikataTotalGaku
        '
        Me.txtKashikataTotalGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKashikataTotalGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKashikataTotalGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKashikataTotalGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtKashikataTotalGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKashikataTotalGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashikataTotalGaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtKashikataTotalGaku.Location = New System.Drawing.Point(153, 21)
        Me.txtKashikataTotalGaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKashikataTotalGaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKashikataTotalGaku.Name = "txtKashikataTotalGaku"
        Me.txtKashikataTotalGaku.ReadOnly = True
        Me.txtKashikataTotalGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToPreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKashikataTotalGaku.Size = New System.Drawing.Size(152, 20)
        Me.txtKashikataTotalGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonStyle.SpinButtons, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKashikataTotalGaku.TabIndex = 14
        Me.txtKashikataTotalGaku.TabStop = False
        Me.txtKashikataTotalGaku.Value = Nothing
        '
        'txtKarikataTotalGaku
        '
        Me.txtKarikataTotalGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKarikataTotalGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKarikataTotalGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKarikataTotalGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtKarikataTotalGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKarikataTotalGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKarikataTotalGaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtKarikataTotalGaku.Location = New System.Drawing.Point(0, 21)
        Me.txtKarikataTotalGaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKarikataTotalGaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKarikataTotalGaku.Name = "txtKarikataTotalGaku"
        Me.txtKarikataTotalGaku.ReadOnly = True
        Me.txtKarikataTotalGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToPreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKarikataTotalGaku.Size = New System.Drawing.Size(152, 20)
        Me.txtKarikataTotalGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonStyle.SpinButtons, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKarikataTotalGaku.TabIndex = KessanTsuki
        Me.txtKarikataTotalGaku.TabStop = False
        Me.txtKarikataTotalGaku.Value = Nothing
        '
        'lblSagaku
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblSagaku.Appearance = Appearance16
        Me.lblSagaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSagaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSagaku.Location = New System.Drawing.Point(306, 0)
        Me.lblSagaku.Name = "lblSagaku"
        Me.lblSagaku.Size = New System.Drawing.Size(152, 20)
        Me.lblSagaku.TabIndex = 2
        Me.lblSagaku.Text = "差額"
        '
        'lblKashikataTotalGaku
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKashikataTotalGaku.Appearance = Appearance17
        Me.lblKashikataTotalGaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashikataTotalGaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashikataTotalGaku.Location = New System.Drawing.Point(153, 0)
        Me.lblKashikataTotalGaku.Name = "lblKashikataTotalGaku"
        Me.lblKashikataTotalGaku.Size = New System.Drawing.Size(152, 20)
        Me.lblKashikataTotalGaku.TabIndex = 1
        Me.lblKashikataTotalGaku.Text = "貸方合計"
        '
        'dgdKamokuZandakaTsuki
        '
        Me.dgdKamokuZandakaTsuki.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdKamokuZandakaTsuki.Controls.Add(Me.shtKamokuZandakaTsuki)
        Me.dgdKamokuZandakaTsuki.KeepHighlighted = False
        Me.dgdKamokuZandakaTsuki.Location = New System.Drawing.Point(16, 168)
        Me.dgdKamokuZandakaTsuki.Name = "dgdKamokuZandakaTsuki"
        Me.dgdKamokuZandakaTsuki.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKamokuZandakaTsuki.ShowTabs = False
        Me.dgdKamokuZandakaTsuki.Size = New System.Drawing.Size(725, 344)
        Me.dgdKamokuZandakaTsuki.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKamokuZandakaTsuki.TabIndex = 7
        '
        'shtKamokuZandakaTsuki
        '
        Me.shtKamokuZandakaTsuki.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKamokuZandakaTsuki.CustomToolTipInfo = SheetToolTipDataCollection19
        Me.shtKamokuZandakaTsuki.Data = CType(resources.GetObject("shtKamokuZandakaTsuki.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKamokuZandakaTsuki.HelpKind = Framework.Data.FwkConst.SheetHelpKind.Enable
        Me.shtKamokuZandakaTsuki.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKamokuZandakaTsuki.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKamokuZandakaTsuki.Location = New System.Drawing.Point(2, 2)
        Me.shtKamokuZandakaTsuki.Name = "shtKamokuZandakaTsuki"
        Me.shtKamokuZandakaTsuki.Size = New System.Drawing.Size(704, 340)
        Me.shtKamokuZandakaTsuki.TabIndex = 7
        Me.shtKamokuZandakaTsuki.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'dgdKamokuZandakaRengetsu
        '
        Me.dgdKamokuZandakaRengetsu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgdKamokuZandakaRengetsu.Controls.Add(Me.shtKamokuZandakaRengetsu)
        Me.dgdKamokuZandakaRengetsu.KeepHighlighted = False
        Me.dgdKamokuZandakaRengetsu.Location = New System.Drawing.Point(16, 168)
        Me.dgdKamokuZandakaRengetsu.Name = "dgdKamokuZandakaRengetsu"
        Me.dgdKamokuZandakaRengetsu.ShowTabs = False
        Me.dgdKamokuZandakaRengetsu.Size = New System.Drawing.Size(877, 381)
        Me.dgdKamokuZandakaRengetsu.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKamokuZandakaRengetsu.TabIndex = 8
        Me.dgdKamokuZandakaRengetsu.Visible = False
        '
        'shtKamokuZandakaRengetsu
        '
        Me.shtKamokuZandakaRengetsu.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKamokuZandakaRengetsu.CustomToolTipInfo = SheetToolTipDataCollection18
        Me.shtKamokuZandakaRengetsu.Data = CType(resources.GetObject("shtKamokuZandakaRengetsu.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKamokuZandakaRengetsu.HelpKind = Framework.Data.FwkConst.SheetHelpKind.Enable
        Me.shtKamokuZandakaRengetsu.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKamokuZandakaRengetsu.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKamokuZandakaRengetsu.Location = New System.Drawing.Point(2, 2)
        Me.shtKamokuZandakaRengetsu.Name = "shtKamokuZandakaRengetsu"
        Me.shtKamokuZandakaRengetsu.Size = New System.Drawing.Size(856, 360)
        Me.shtKamokuZandakaRengetsu.TabIndex = 8
        Me.shtKamokuZandakaRengetsu.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'uclCursorIdoSettei
        '
        Me.uclCursorIdoSettei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclCursorIdoSettei.Location = New System.Drawing.Point(480, 144)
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
        Me.uclAtamadashiKamokuCode.Location = New System.Drawing.Point(108, 144)
        Me.uclAtamadashiKamokuCode.Modified = False
        Me.uclAtamadashiKamokuCode.Name = "uclAtamadashiKamokuCode"
        Me.uclAtamadashiKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.uclAtamadashiKamokuCode.TabIndex = 5
        '
        'uclAtamadashiKamoku
        '
        Me.uclAtamadashiKamoku.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclAtamadashiKamoku.Location = New System.Drawing.Point(16, 144)
        Me.uclAtamadashiKamoku.Name = "uclAtamadashiKamoku"
        Me.uclAtamadashiKamoku.Size = New System.Drawing.Size(84, 20)
        Me.uclAtamadashiKamoku.TabIndex = 62
        Me.uclAtamadashiKamoku.TabStop = False
        Me.uclAtamadashiKamoku.Text = "科目コード"
        '
        'frmZaiMsZandakaInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.uclAtamadashiKamoku)
        Me.Controls.Add(Me.uclAtamadashiKamokuCode)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.pnlKamokuZandakaTsuki)
        Me.Controls.Add(Me.dgdKamokuZandakaTsuki)
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.Controls.Add(Me.gpbInputMethod)
        Me.Controls.Add(Me.gpbKiKbn)
        Me.Controls.Add(Me.gpbInputStyle)
        Me.Controls.Add(Me.dgdKamokuZandakaRengetsu)
        Me.Name = "frmZaiMsZandakaInput"
        Me.Text = "残高登録・訂正"
        Me.UseExclusion = True
        Me.UsePastNoEdit = True
        Me.UseProgress = True
        Me.Controls.SetChildIndex(Me.dgdKamokuZandakaRengetsu, 0)
        Me.Controls.SetChildIndex(Me.gpbInputStyle, 0)
        Me.Controls.SetChildIndex(Me.gpbKiKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbInputMethod, 0)
        Me.Controls.SetChildIndex(Me.pnlCursorIdoSettei, 0)
        Me.Controls.SetChildIndex(Me.dgdKamokuZandakaTsuki, 0)
        Me.Controls.SetChildIndex(Me.pnlKamokuZandakaTsuki, 0)
        Me.Controls.SetChildIndex(Me.uclCursorIdoSettei, 0)
        Me.Controls.SetChildIndex(Me.uclAtamadashiKamokuCode, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.uclAtamadashiKamoku, 0)
        CType(Me.gpbInputStyle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInputStyle.ResumeLayout(False)
        CType(Me.gpbKiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKiKbn.ResumeLayout(False)
        CType(Me.cboKiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbInputMethod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInputMethod.ResumeLayout(False)
        Me.pnlInputTanni.ResumeLayout(False)
        Me.pnlInputMethod.ResumeLayout(False)
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.pnlKamokuZandakaTsuki.ResumeLayout(False)
        CType(Me.txtSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashikataTotalGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKarikataTotalGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdKamokuZandakaTsuki.ResumeLayout(False)
        CType(Me.shtKamokuZandakaTsuki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdKamokuZandakaRengetsu.ResumeLayout(False)
        CType(Me.shtKamokuZandakaRengetsu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
