Partial Class ZaiSpZeiritsuSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTekiyoKaishiDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeiritsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtZeiritsuKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtZeiritsuKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtZeiritsuKbn3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtZeiritsuKbn4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtZeiritsuKbn5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtZeiritsuKbn6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtZeiritsu1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtZeiritsu2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtZeiritsu3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtZeiritsu4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtZeiritsu5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtZeiritsu6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblReducedTax = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDisplay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.chkDisplay6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkDisplay5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkDisplay4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkDisplay3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkDisplay2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkDisplay1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkDisplay8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkDisplay7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.txtZeiritsu7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtZeiritsu8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtZeiritsuKbn7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtZeiritsuKbn8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblNationalTexRate = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtNationalTexRate7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtNationalTexRate8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtNationalTexRate1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtNationalTexRate2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtNationalTexRate3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtNationalTexRate4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtNationalTexRate5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtNationalTexRate6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lineFocus1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lineFocus2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lineFocus3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lineFocus4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lineFocus5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lineFocus6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lineFocus7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lineFocus8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblGYMD = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlDisplay1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlDisplay2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlDisplay3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlDisplay4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlDisplay5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlDisplay6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlDisplay7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlDisplay8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblReducedTax1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblReducedTax2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblReducedTax3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblReducedTax4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblReducedTax5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblReducedTax6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblReducedTax7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblReducedTax8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.txtZeiritsuKbn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeiritsuKbn2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeiritsuKbn3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeiritsuKbn4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeiritsuKbn5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeiritsuKbn6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeiritsu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeiritsu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeiritsu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeiritsu4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeiritsu5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeiritsu6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDisplay6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDisplay5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDisplay4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDisplay3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDisplay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDisplay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDisplay8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDisplay7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeiritsu7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeiritsu8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeiritsuKbn7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeiritsuKbn8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNationalTexRate7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNationalTexRate8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNationalTexRate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNationalTexRate2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNationalTexRate3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNationalTexRate4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNationalTexRate5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNationalTexRate6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDisplay1.SuspendLayout()
        Me.pnlDisplay2.SuspendLayout()
        Me.pnlDisplay3.SuspendLayout()
        Me.pnlDisplay4.SuspendLayout()
        Me.pnlDisplay5.SuspendLayout()
        Me.pnlDisplay6.SuspendLayout()
        Me.pnlDisplay7.SuspendLayout()
        Me.pnlDisplay8.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblNumber
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblNumber.Appearance = Appearance36
        Me.lblNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumber.Location = New System.Drawing.Point(39, 3)
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.Size = New System.Drawing.Size(128, 20)
        Me.lblNumber.TabIndex = 0
        Me.lblNumber.Text = "lblNumber"
        '
        'lblTekiyoKaishiDate
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblTekiyoKaishiDate.Appearance = Appearance39
        Me.lblTekiyoKaishiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyoKaishiDate.Location = New System.Drawing.Point(2, 27)
        Me.lblTekiyoKaishiDate.Name = "lblTekiyoKaishiDate"
        Me.lblTekiyoKaishiDate.Size = New System.Drawing.Size(196, 21)
        Me.lblTekiyoKaishiDate.TabIndex = 0
        Me.lblTekiyoKaishiDate.Text = "適用開始年月日"
        '
        'lblZeiritsu
        '
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblZeiritsu.Appearance = Appearance40
        Me.lblZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsu.Location = New System.Drawing.Point(26, 84)
        Me.lblZeiritsu.Name = "lblZeiritsu"
        Me.lblZeiritsu.Size = New System.Drawing.Size(36, 30)
        Me.lblZeiritsu.TabIndex = 0
        Me.lblZeiritsu.Text = "税率" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(％)"
        '
        'txtZeiritsuKbn1
        '
        Me.txtZeiritsuKbn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn1.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtZeiritsuKbn1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsuKbn1.Enabled = False
        Me.txtZeiritsuKbn1.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsuKbn1.Location = New System.Drawing.Point(4, 115)
        Me.txtZeiritsuKbn1.Name = "txtZeiritsuKbn1"
        Me.txtZeiritsuKbn1.ReadOnly = True
        Me.txtZeiritsuKbn1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsuKbn1.Size = New System.Drawing.Size(16, 20)
        Me.txtZeiritsuKbn1.TabIndex = 0
        Me.txtZeiritsuKbn1.TabStop = False
        Me.txtZeiritsuKbn1.Text = "1"
        Me.txtZeiritsuKbn1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtZeiritsuKbn1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtZeiritsuKbn2
        '
        Me.txtZeiritsuKbn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn2.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtZeiritsuKbn2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsuKbn2.Enabled = False
        Me.txtZeiritsuKbn2.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsuKbn2.Location = New System.Drawing.Point(4, 139)
        Me.txtZeiritsuKbn2.Name = "txtZeiritsuKbn2"
        Me.txtZeiritsuKbn2.ReadOnly = True
        Me.txtZeiritsuKbn2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsuKbn2.Size = New System.Drawing.Size(16, 20)
        Me.txtZeiritsuKbn2.TabIndex = 5
        Me.txtZeiritsuKbn2.TabStop = False
        Me.txtZeiritsuKbn2.Text = "2"
        Me.txtZeiritsuKbn2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtZeiritsuKbn2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtZeiritsuKbn3
        '
        Me.txtZeiritsuKbn3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn3.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtZeiritsuKbn3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsuKbn3.Enabled = False
        Me.txtZeiritsuKbn3.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsuKbn3.Location = New System.Drawing.Point(4, 163)
        Me.txtZeiritsuKbn3.Name = "txtZeiritsuKbn3"
        Me.txtZeiritsuKbn3.ReadOnly = True
        Me.txtZeiritsuKbn3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsuKbn3.Size = New System.Drawing.Size(16, 20)
        Me.txtZeiritsuKbn3.TabIndex = 10
        Me.txtZeiritsuKbn3.TabStop = False
        Me.txtZeiritsuKbn3.Text = "3"
        Me.txtZeiritsuKbn3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtZeiritsuKbn3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtZeiritsuKbn4
        '
        Me.txtZeiritsuKbn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn4.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtZeiritsuKbn4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsuKbn4.Enabled = False
        Me.txtZeiritsuKbn4.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsuKbn4.Location = New System.Drawing.Point(4, 187)
        Me.txtZeiritsuKbn4.Name = "txtZeiritsuKbn4"
        Me.txtZeiritsuKbn4.ReadOnly = True
        Me.txtZeiritsuKbn4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsuKbn4.Size = New System.Drawing.Size(16, 20)
        Me.txtZeiritsuKbn4.TabIndex = 15
        Me.txtZeiritsuKbn4.TabStop = False
        Me.txtZeiritsuKbn4.Text = "4"
        Me.txtZeiritsuKbn4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtZeiritsuKbn4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtZeiritsuKbn5
        '
        Me.txtZeiritsuKbn5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn5.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtZeiritsuKbn5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsuKbn5.Enabled = False
        Me.txtZeiritsuKbn5.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsuKbn5.Location = New System.Drawing.Point(4, 211)
        Me.txtZeiritsuKbn5.Name = "txtZeiritsuKbn5"
        Me.txtZeiritsuKbn5.ReadOnly = True
        Me.txtZeiritsuKbn5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsuKbn5.Size = New System.Drawing.Size(16, 20)
        Me.txtZeiritsuKbn5.TabIndex = 20
        Me.txtZeiritsuKbn5.TabStop = False
        Me.txtZeiritsuKbn5.Text = "5"
        Me.txtZeiritsuKbn5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtZeiritsuKbn5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtZeiritsuKbn6
        '
        Me.txtZeiritsuKbn6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn6.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtZeiritsuKbn6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsuKbn6.Enabled = False
        Me.txtZeiritsuKbn6.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsuKbn6.Location = New System.Drawing.Point(4, 235)
        Me.txtZeiritsuKbn6.Name = "txtZeiritsuKbn6"
        Me.txtZeiritsuKbn6.ReadOnly = True
        Me.txtZeiritsuKbn6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsuKbn6.Size = New System.Drawing.Size(16, 20)
        Me.txtZeiritsuKbn6.TabIndex = 25
        Me.txtZeiritsuKbn6.TabStop = False
        Me.txtZeiritsuKbn6.Text = "6"
        Me.txtZeiritsuKbn6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtZeiritsuKbn6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtZeiritsu1
        '
        Me.txtZeiritsu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZeiritsu1.DisabledBackColor = System.Drawing.Color.White
        Me.txtZeiritsu1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeiritsu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtZeiritsu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu1.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsu1.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtZeiritsu1.Location = New System.Drawing.Point(21, 115)
        Me.txtZeiritsu1.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtZeiritsu1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu1.Name = "txtZeiritsu1"
        Me.txtZeiritsu1.NegativeColor = System.Drawing.SystemColors.WindowText
        Me.txtZeiritsu1.ReadOnly = True
        Me.txtZeiritsu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsu1.Size = New System.Drawing.Size(46, 20)
        Me.txtZeiritsu1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu1.TabIndex = 1
        Me.txtZeiritsu1.TabStop = False
        Me.txtZeiritsu1.Tag = "1"
        Me.txtZeiritsu1.Value = Nothing
        '
        'txtZeiritsu2
        '
        Me.txtZeiritsu2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsu2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZeiritsu2.DisabledBackColor = System.Drawing.Color.White
        Me.txtZeiritsu2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeiritsu2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtZeiritsu2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu2.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsu2.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtZeiritsu2.Location = New System.Drawing.Point(21, 139)
        Me.txtZeiritsu2.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtZeiritsu2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu2.Name = "txtZeiritsu2"
        Me.txtZeiritsu2.NegativeColor = System.Drawing.SystemColors.WindowText
        Me.txtZeiritsu2.ReadOnly = True
        Me.txtZeiritsu2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsu2.Size = New System.Drawing.Size(46, 20)
        Me.txtZeiritsu2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu2.TabIndex = 6
        Me.txtZeiritsu2.TabStop = False
        Me.txtZeiritsu2.Tag = "2"
        Me.txtZeiritsu2.Value = Nothing
        '
        'txtZeiritsu3
        '
        Me.txtZeiritsu3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsu3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZeiritsu3.DisabledBackColor = System.Drawing.Color.White
        Me.txtZeiritsu3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeiritsu3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtZeiritsu3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu3.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsu3.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtZeiritsu3.Location = New System.Drawing.Point(21, 163)
        Me.txtZeiritsu3.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtZeiritsu3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu3.Name = "txtZeiritsu3"
        Me.txtZeiritsu3.NegativeColor = System.Drawing.SystemColors.WindowText
        Me.txtZeiritsu3.ReadOnly = True
        Me.txtZeiritsu3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsu3.Size = New System.Drawing.Size(46, 20)
        Me.txtZeiritsu3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu3.TabIndex = 11
        Me.txtZeiritsu3.TabStop = False
        Me.txtZeiritsu3.Tag = "3"
        Me.txtZeiritsu3.Value = Nothing
        '
        'txtZeiritsu4
        '
        Me.txtZeiritsu4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsu4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZeiritsu4.DisabledBackColor = System.Drawing.Color.White
        Me.txtZeiritsu4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeiritsu4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtZeiritsu4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu4.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsu4.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtZeiritsu4.Location = New System.Drawing.Point(21, 187)
        Me.txtZeiritsu4.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtZeiritsu4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu4.Name = "txtZeiritsu4"
        Me.txtZeiritsu4.NegativeColor = System.Drawing.SystemColors.WindowText
        Me.txtZeiritsu4.ReadOnly = True
        Me.txtZeiritsu4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsu4.Size = New System.Drawing.Size(46, 20)
        Me.txtZeiritsu4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu4.TabIndex = 16
        Me.txtZeiritsu4.TabStop = False
        Me.txtZeiritsu4.Tag = "4"
        Me.txtZeiritsu4.Value = Nothing
        '
        'txtZeiritsu5
        '
        Me.txtZeiritsu5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsu5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZeiritsu5.DisabledBackColor = System.Drawing.Color.White
        Me.txtZeiritsu5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeiritsu5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtZeiritsu5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu5.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsu5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsu5.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtZeiritsu5.Location = New System.Drawing.Point(21, 211)
        Me.txtZeiritsu5.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtZeiritsu5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu5.Name = "txtZeiritsu5"
        Me.txtZeiritsu5.NegativeColor = System.Drawing.SystemColors.WindowText
        Me.txtZeiritsu5.ReadOnly = True
        Me.txtZeiritsu5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsu5.Size = New System.Drawing.Size(46, 20)
        Me.txtZeiritsu5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu5.TabIndex = 21
        Me.txtZeiritsu5.TabStop = False
        Me.txtZeiritsu5.Tag = "5"
        Me.txtZeiritsu5.Value = Nothing
        '
        'txtZeiritsu6
        '
        Me.txtZeiritsu6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsu6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZeiritsu6.DisabledBackColor = System.Drawing.Color.White
        Me.txtZeiritsu6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeiritsu6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtZeiritsu6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu6.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsu6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsu6.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtZeiritsu6.Location = New System.Drawing.Point(21, 235)
        Me.txtZeiritsu6.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtZeiritsu6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu6.Name = "txtZeiritsu6"
        Me.txtZeiritsu6.NegativeColor = System.Drawing.SystemColors.WindowText
        Me.txtZeiritsu6.ReadOnly = True
        Me.txtZeiritsu6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsu6.Size = New System.Drawing.Size(46, 20)
        Me.txtZeiritsu6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu6.TabIndex = 26
        Me.txtZeiritsu6.TabStop = False
        Me.txtZeiritsu6.Tag = "6"
        Me.txtZeiritsu6.Value = Nothing
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.Enabled = False
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(200, 308)
        Me.JalnorexLine1.TabIndex = 7
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Enabled = False
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 24)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(200, 1)
        Me.JalnorexLine2.TabIndex = 8
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.Enabled = False
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 47)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(200, 1)
        Me.JalnorexLine3.TabIndex = 9
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.Enabled = False
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine4.Location = New System.Drawing.Point(0, 80)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(200, 1)
        Me.JalnorexLine4.TabIndex = 10
        Me.JalnorexLine4.TabStop = False
        '
        'lblReducedTax
        '
        Appearance42.TextHAlignAsString = "Left"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblReducedTax.Appearance = Appearance42
        Me.lblReducedTax.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblReducedTax.Location = New System.Drawing.Point(69, 82)
        Me.lblReducedTax.Name = "lblReducedTax"
        Me.lblReducedTax.Size = New System.Drawing.Size(36, 32)
        Me.lblReducedTax.TabIndex = 11
        Me.lblReducedTax.Text = "軽減" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "税率"
        '
        'lblDisplay
        '
        Appearance43.TextHAlignAsString = "Center"
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblDisplay.Appearance = Appearance43
        Me.lblDisplay.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDisplay.Location = New System.Drawing.Point(151, 82)
        Me.lblDisplay.Name = "lblDisplay"
        Me.lblDisplay.Size = New System.Drawing.Size(47, 32)
        Me.lblDisplay.TabIndex = 18
        Me.lblDisplay.Text = "ガイド" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示"
        '
        'chkDisplay6
        '
        Me.chkDisplay6.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkDisplay6.Location = New System.Drawing.Point(1, 1)
        Me.chkDisplay6.Name = "chkDisplay6"
        Me.chkDisplay6.Size = New System.Drawing.Size(22, 22)
        Me.chkDisplay6.TabIndex = 0
        '
        'chkDisplay5
        '
        Me.chkDisplay5.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkDisplay5.Location = New System.Drawing.Point(1, 1)
        Me.chkDisplay5.Name = "chkDisplay5"
        Me.chkDisplay5.Size = New System.Drawing.Size(22, 22)
        Me.chkDisplay5.TabIndex = 0
        '
        'chkDisplay4
        '
        Me.chkDisplay4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkDisplay4.Location = New System.Drawing.Point(1, 1)
        Me.chkDisplay4.Name = "chkDisplay4"
        Me.chkDisplay4.Size = New System.Drawing.Size(22, 22)
        Me.chkDisplay4.TabIndex = 0
        '
        'chkDisplay3
        '
        Me.chkDisplay3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkDisplay3.Location = New System.Drawing.Point(1, 1)
        Me.chkDisplay3.Name = "chkDisplay3"
        Me.chkDisplay3.Size = New System.Drawing.Size(22, 22)
        Me.chkDisplay3.TabIndex = 0
        '
        'chkDisplay2
        '
        Me.chkDisplay2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkDisplay2.Location = New System.Drawing.Point(1, 1)
        Me.chkDisplay2.Name = "chkDisplay2"
        Me.chkDisplay2.Size = New System.Drawing.Size(22, 22)
        Me.chkDisplay2.TabIndex = 0
        '
        'chkDisplay1
        '
        Appearance44.BorderColor = System.Drawing.Color.Black
        Me.chkDisplay1.Appearance = Appearance44
        Me.chkDisplay1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkDisplay1.Location = New System.Drawing.Point(1, 1)
        Me.chkDisplay1.Name = "chkDisplay1"
        Me.chkDisplay1.Size = New System.Drawing.Size(22, 22)
        Me.chkDisplay1.TabIndex = 0
        '
        'chkDisplay8
        '
        Me.chkDisplay8.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkDisplay8.Location = New System.Drawing.Point(1, 1)
        Me.chkDisplay8.Name = "chkDisplay8"
        Me.chkDisplay8.Size = New System.Drawing.Size(22, 22)
        Me.chkDisplay8.TabIndex = 0
        '
        'chkDisplay7
        '
        Me.chkDisplay7.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkDisplay7.Location = New System.Drawing.Point(1, 1)
        Me.chkDisplay7.Name = "chkDisplay7"
        Me.chkDisplay7.Size = New System.Drawing.Size(22, 22)
        Me.chkDisplay7.TabIndex = 0
        '
        'txtZeiritsu7
        '
        Me.txtZeiritsu7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsu7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu7.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZeiritsu7.DisabledBackColor = System.Drawing.Color.White
        Me.txtZeiritsu7.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeiritsu7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtZeiritsu7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu7.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsu7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsu7.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtZeiritsu7.Location = New System.Drawing.Point(21, 259)
        Me.txtZeiritsu7.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtZeiritsu7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu7.Name = "txtZeiritsu7"
        Me.txtZeiritsu7.NegativeColor = System.Drawing.SystemColors.WindowText
        Me.txtZeiritsu7.ReadOnly = True
        Me.txtZeiritsu7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsu7.Size = New System.Drawing.Size(46, 20)
        Me.txtZeiritsu7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu7.TabIndex = 31
        Me.txtZeiritsu7.TabStop = False
        Me.txtZeiritsu7.Tag = "7"
        Me.txtZeiritsu7.Value = Nothing
        '
        'txtZeiritsu8
        '
        Me.txtZeiritsu8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsu8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu8.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZeiritsu8.DisabledBackColor = System.Drawing.Color.White
        Me.txtZeiritsu8.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeiritsu8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtZeiritsu8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu8.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsu8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsu8.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtZeiritsu8.Location = New System.Drawing.Point(21, 283)
        Me.txtZeiritsu8.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtZeiritsu8.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu8.Name = "txtZeiritsu8"
        Me.txtZeiritsu8.NegativeColor = System.Drawing.SystemColors.WindowText
        Me.txtZeiritsu8.ReadOnly = True
        Me.txtZeiritsu8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsu8.Size = New System.Drawing.Size(46, 20)
        Me.txtZeiritsu8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu8.TabIndex = 36
        Me.txtZeiritsu8.TabStop = False
        Me.txtZeiritsu8.Tag = "8"
        Me.txtZeiritsu8.Value = Nothing
        '
        'txtZeiritsuKbn7
        '
        Me.txtZeiritsuKbn7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn7.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn7.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtZeiritsuKbn7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsuKbn7.Enabled = False
        Me.txtZeiritsuKbn7.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsuKbn7.Location = New System.Drawing.Point(4, 259)
        Me.txtZeiritsuKbn7.Name = "txtZeiritsuKbn7"
        Me.txtZeiritsuKbn7.ReadOnly = True
        Me.txtZeiritsuKbn7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsuKbn7.Size = New System.Drawing.Size(16, 20)
        Me.txtZeiritsuKbn7.TabIndex = 30
        Me.txtZeiritsuKbn7.TabStop = False
        Me.txtZeiritsuKbn7.Text = "7"
        Me.txtZeiritsuKbn7.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtZeiritsuKbn7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtZeiritsuKbn8
        '
        Me.txtZeiritsuKbn8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn8.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn8.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtZeiritsuKbn8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsuKbn8.Enabled = False
        Me.txtZeiritsuKbn8.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuKbn8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsuKbn8.Location = New System.Drawing.Point(4, 283)
        Me.txtZeiritsuKbn8.Name = "txtZeiritsuKbn8"
        Me.txtZeiritsuKbn8.ReadOnly = True
        Me.txtZeiritsuKbn8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsuKbn8.Size = New System.Drawing.Size(16, 20)
        Me.txtZeiritsuKbn8.TabIndex = 35
        Me.txtZeiritsuKbn8.TabStop = False
        Me.txtZeiritsuKbn8.Text = "8"
        Me.txtZeiritsuKbn8.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtZeiritsuKbn8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblNationalTexRate
        '
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblNationalTexRate.Appearance = Appearance45
        Me.lblNationalTexRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNationalTexRate.Location = New System.Drawing.Point(103, 84)
        Me.lblNationalTexRate.Name = "lblNationalTexRate"
        Me.lblNationalTexRate.Size = New System.Drawing.Size(52, 30)
        Me.lblNationalTexRate.TabIndex = 40
        Me.lblNationalTexRate.Text = "国税率" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(％)"
        '
        'txtNationalTexRate7
        '
        Me.txtNationalTexRate7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNationalTexRate7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNationalTexRate7.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNationalTexRate7.DisabledBackColor = System.Drawing.Color.White
        Me.txtNationalTexRate7.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNationalTexRate7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtNationalTexRate7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtNationalTexRate7.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNationalTexRate7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNationalTexRate7.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtNationalTexRate7.Location = New System.Drawing.Point(103, 259)
        Me.txtNationalTexRate7.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtNationalTexRate7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNationalTexRate7.Name = "txtNationalTexRate7"
        Me.txtNationalTexRate7.NegativeColor = System.Drawing.SystemColors.WindowText
        Me.txtNationalTexRate7.ReadOnly = True
        Me.txtNationalTexRate7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNationalTexRate7.Size = New System.Drawing.Size(46, 20)
        Me.txtNationalTexRate7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtNationalTexRate7.TabIndex = 32
        Me.txtNationalTexRate7.TabStop = False
        Me.txtNationalTexRate7.Tag = "7"
        Me.txtNationalTexRate7.Value = Nothing
        '
        'txtNationalTexRate8
        '
        Me.txtNationalTexRate8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNationalTexRate8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNationalTexRate8.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNationalTexRate8.DisabledBackColor = System.Drawing.Color.White
        Me.txtNationalTexRate8.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNationalTexRate8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtNationalTexRate8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtNationalTexRate8.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNationalTexRate8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNationalTexRate8.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtNationalTexRate8.Location = New System.Drawing.Point(103, 283)
        Me.txtNationalTexRate8.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtNationalTexRate8.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNationalTexRate8.Name = "txtNationalTexRate8"
        Me.txtNationalTexRate8.NegativeColor = System.Drawing.SystemColors.WindowText
        Me.txtNationalTexRate8.ReadOnly = True
        Me.txtNationalTexRate8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNationalTexRate8.Size = New System.Drawing.Size(46, 20)
        Me.txtNationalTexRate8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtNationalTexRate8.TabIndex = 37
        Me.txtNationalTexRate8.TabStop = False
        Me.txtNationalTexRate8.Tag = "8"
        Me.txtNationalTexRate8.Value = Nothing
        '
        'txtNationalTexRate1
        '
        Me.txtNationalTexRate1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNationalTexRate1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNationalTexRate1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNationalTexRate1.DisabledBackColor = System.Drawing.Color.White
        Me.txtNationalTexRate1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNationalTexRate1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtNationalTexRate1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtNationalTexRate1.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNationalTexRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNationalTexRate1.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtNationalTexRate1.Location = New System.Drawing.Point(103, 115)
        Me.txtNationalTexRate1.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtNationalTexRate1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNationalTexRate1.Name = "txtNationalTexRate1"
        Me.txtNationalTexRate1.NegativeColor = System.Drawing.SystemColors.WindowText
        Me.txtNationalTexRate1.ReadOnly = True
        Me.txtNationalTexRate1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNationalTexRate1.Size = New System.Drawing.Size(46, 20)
        Me.txtNationalTexRate1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtNationalTexRate1.TabIndex = 2
        Me.txtNationalTexRate1.TabStop = False
        Me.txtNationalTexRate1.Tag = "1"
        Me.txtNationalTexRate1.Value = Nothing
        '
        'txtNationalTexRate2
        '
        Me.txtNationalTexRate2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNationalTexRate2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNationalTexRate2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNationalTexRate2.DisabledBackColor = System.Drawing.Color.White
        Me.txtNationalTexRate2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNationalTexRate2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtNationalTexRate2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtNationalTexRate2.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNationalTexRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNationalTexRate2.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtNationalTexRate2.Location = New System.Drawing.Point(103, 139)
        Me.txtNationalTexRate2.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtNationalTexRate2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNationalTexRate2.Name = "txtNationalTexRate2"
        Me.txtNationalTexRate2.NegativeColor = System.Drawing.SystemColors.WindowText
        Me.txtNationalTexRate2.ReadOnly = True
        Me.txtNationalTexRate2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNationalTexRate2.Size = New System.Drawing.Size(46, 20)
        Me.txtNationalTexRate2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtNationalTexRate2.TabIndex = 7
        Me.txtNationalTexRate2.TabStop = False
        Me.txtNationalTexRate2.Tag = "2"
        Me.txtNationalTexRate2.Value = Nothing
        '
        'txtNationalTexRate3
        '
        Me.txtNationalTexRate3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNationalTexRate3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNationalTexRate3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNationalTexRate3.DisabledBackColor = System.Drawing.Color.White
        Me.txtNationalTexRate3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNationalTexRate3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtNationalTexRate3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtNationalTexRate3.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNationalTexRate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNationalTexRate3.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtNationalTexRate3.Location = New System.Drawing.Point(103, 163)
        Me.txtNationalTexRate3.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtNationalTexRate3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNationalTexRate3.Name = "txtNationalTexRate3"
        Me.txtNationalTexRate3.NegativeColor = System.Drawing.SystemColors.WindowText
        Me.txtNationalTexRate3.ReadOnly = True
        Me.txtNationalTexRate3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNationalTexRate3.Size = New System.Drawing.Size(46, 20)
        Me.txtNationalTexRate3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtNationalTexRate3.TabIndex = 12
        Me.txtNationalTexRate3.TabStop = False
        Me.txtNationalTexRate3.Tag = "3"
        Me.txtNationalTexRate3.Value = Nothing
        '
        'txtNationalTexRate4
        '
        Me.txtNationalTexRate4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNationalTexRate4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNationalTexRate4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNationalTexRate4.DisabledBackColor = System.Drawing.Color.White
        Me.txtNationalTexRate4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNationalTexRate4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtNationalTexRate4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtNationalTexRate4.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNationalTexRate4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNationalTexRate4.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtNationalTexRate4.Location = New System.Drawing.Point(103, 187)
        Me.txtNationalTexRate4.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtNationalTexRate4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNationalTexRate4.Name = "txtNationalTexRate4"
        Me.txtNationalTexRate4.NegativeColor = System.Drawing.SystemColors.WindowText
        Me.txtNationalTexRate4.ReadOnly = True
        Me.txtNationalTexRate4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNationalTexRate4.Size = New System.Drawing.Size(46, 20)
        Me.txtNationalTexRate4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtNationalTexRate4.TabIndex = 17
        Me.txtNationalTexRate4.TabStop = False
        Me.txtNationalTexRate4.Tag = "4"
        Me.txtNationalTexRate4.Value = Nothing
        '
        'txtNationalTexRate5
        '
        Me.txtNationalTexRate5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNationalTexRate5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNationalTexRate5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNationalTexRate5.DisabledBackColor = System.Drawing.Color.White
        Me.txtNationalTexRate5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNationalTexRate5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtNationalTexRate5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtNationalTexRate5.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNationalTexRate5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNationalTexRate5.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtNationalTexRate5.Location = New System.Drawing.Point(103, 211)
        Me.txtNationalTexRate5.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtNationalTexRate5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNationalTexRate5.Name = "txtNationalTexRate5"
        Me.txtNationalTexRate5.NegativeColor = System.Drawing.SystemColors.WindowText
        Me.txtNationalTexRate5.ReadOnly = True
        Me.txtNationalTexRate5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNationalTexRate5.Size = New System.Drawing.Size(46, 20)
        Me.txtNationalTexRate5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtNationalTexRate5.TabIndex = 22
        Me.txtNationalTexRate5.TabStop = False
        Me.txtNationalTexRate5.Tag = "5"
        Me.txtNationalTexRate5.Value = Nothing
        '
        'txtNationalTexRate6
        '
        Me.txtNationalTexRate6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNationalTexRate6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNationalTexRate6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNationalTexRate6.DisabledBackColor = System.Drawing.Color.White
        Me.txtNationalTexRate6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNationalTexRate6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtNationalTexRate6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtNationalTexRate6.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNationalTexRate6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNationalTexRate6.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtNationalTexRate6.Location = New System.Drawing.Point(103, 235)
        Me.txtNationalTexRate6.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtNationalTexRate6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNationalTexRate6.Name = "txtNationalTexRate6"
        Me.txtNationalTexRate6.NegativeColor = System.Drawing.SystemColors.WindowText
        Me.txtNationalTexRate6.ReadOnly = True
        Me.txtNationalTexRate6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.ModifySync, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNationalTexRate6.Size = New System.Drawing.Size(46, 20)
        Me.txtNationalTexRate6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtNationalTexRate6.TabIndex = 27
        Me.txtNationalTexRate6.TabStop = False
        Me.txtNationalTexRate6.Tag = "6"
        Me.txtNationalTexRate6.Value = Nothing
        '
        'lineFocus1
        '
        Me.lineFocus1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lineFocus1.LineColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lineFocus1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.lineFocus1.Location = New System.Drawing.Point(2, 112)
        Me.lineFocus1.Name = "lineFocus1"
        Me.lineFocus1.Size = New System.Drawing.Size(196, 26)
        Me.lineFocus1.TabIndex = 50
        Me.lineFocus1.TabStop = False
        '
        'lineFocus2
        '
        Me.lineFocus2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lineFocus2.LineColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lineFocus2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.lineFocus2.Location = New System.Drawing.Point(2, 136)
        Me.lineFocus2.Name = "lineFocus2"
        Me.lineFocus2.Size = New System.Drawing.Size(196, 26)
        Me.lineFocus2.TabIndex = 51
        Me.lineFocus2.TabStop = False
        '
        'lineFocus3
        '
        Me.lineFocus3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lineFocus3.LineColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lineFocus3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.lineFocus3.Location = New System.Drawing.Point(2, 160)
        Me.lineFocus3.Name = "lineFocus3"
        Me.lineFocus3.Size = New System.Drawing.Size(196, 26)
        Me.lineFocus3.TabIndex = 52
        Me.lineFocus3.TabStop = False
        '
        'lineFocus4
        '
        Me.lineFocus4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lineFocus4.LineColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lineFocus4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.lineFocus4.Location = New System.Drawing.Point(2, 184)
        Me.lineFocus4.Name = "lineFocus4"
        Me.lineFocus4.Size = New System.Drawing.Size(196, 26)
        Me.lineFocus4.TabIndex = 53
        Me.lineFocus4.TabStop = False
        '
        'lineFocus5
        '
        Me.lineFocus5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lineFocus5.LineColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lineFocus5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.lineFocus5.Location = New System.Drawing.Point(2, 207)
        Me.lineFocus5.Name = "lineFocus5"
        Me.lineFocus5.Size = New System.Drawing.Size(196, 26)
        Me.lineFocus5.TabIndex = 33
        Me.lineFocus5.TabStop = False
        '
        'lineFocus6
        '
        Me.lineFocus6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lineFocus6.LineColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lineFocus6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.lineFocus6.Location = New System.Drawing.Point(2, 231)
        Me.lineFocus6.Name = "lineFocus6"
        Me.lineFocus6.Size = New System.Drawing.Size(196, 26)
        Me.lineFocus6.TabIndex = 55
        Me.lineFocus6.TabStop = False
        '
        'lineFocus7
        '
        Me.lineFocus7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lineFocus7.LineColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lineFocus7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.lineFocus7.Location = New System.Drawing.Point(2, 256)
        Me.lineFocus7.Name = "lineFocus7"
        Me.lineFocus7.Size = New System.Drawing.Size(196, 26)
        Me.lineFocus7.TabIndex = 56
        Me.lineFocus7.TabStop = False
        '
        'lineFocus8
        '
        Me.lineFocus8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lineFocus8.LineColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lineFocus8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.lineFocus8.Location = New System.Drawing.Point(2, 279)
        Me.lineFocus8.Name = "lineFocus8"
        Me.lineFocus8.Size = New System.Drawing.Size(196, 26)
        Me.lineFocus8.TabIndex = 57
        Me.lineFocus8.TabStop = False
        '
        'lblGYMD
        '
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblGYMD.Appearance = Appearance48
        Me.lblGYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGYMD.Location = New System.Drawing.Point(2, 55)
        Me.lblGYMD.Name = "lblGYMD"
        Me.lblGYMD.Size = New System.Drawing.Size(196, 21)
        Me.lblGYMD.TabIndex = 59
        '
        'pnlDisplay1
        '
        Me.pnlDisplay1.Controls.Add(Me.chkDisplay1)
        Me.pnlDisplay1.Location = New System.Drawing.Point(163, 113)
        Me.pnlDisplay1.Name = "pnlDisplay1"
        Me.pnlDisplay1.Size = New System.Drawing.Size(24, 24)
        Me.pnlDisplay1.TabIndex = 4
        '
        'pnlDisplay2
        '
        Me.pnlDisplay2.Controls.Add(Me.chkDisplay2)
        Me.pnlDisplay2.Location = New System.Drawing.Point(163, 137)
        Me.pnlDisplay2.Name = "pnlDisplay2"
        Me.pnlDisplay2.Size = New System.Drawing.Size(24, 24)
        Me.pnlDisplay2.TabIndex = 9
        '
        'pnlDisplay3
        '
        Me.pnlDisplay3.Controls.Add(Me.chkDisplay3)
        Me.pnlDisplay3.Location = New System.Drawing.Point(163, 161)
        Me.pnlDisplay3.Name = "pnlDisplay3"
        Me.pnlDisplay3.Size = New System.Drawing.Size(24, 24)
        Me.pnlDisplay3.TabIndex = 14
        '
        'pnlDisplay4
        '
        Me.pnlDisplay4.Controls.Add(Me.chkDisplay4)
        Me.pnlDisplay4.Location = New System.Drawing.Point(163, 185)
        Me.pnlDisplay4.Name = "pnlDisplay4"
        Me.pnlDisplay4.Size = New System.Drawing.Size(24, 24)
        Me.pnlDisplay4.TabIndex = 19
        '
        'pnlDisplay5
        '
        Me.pnlDisplay5.Controls.Add(Me.chkDisplay5)
        Me.pnlDisplay5.Location = New System.Drawing.Point(163, 209)
        Me.pnlDisplay5.Name = "pnlDisplay5"
        Me.pnlDisplay5.Size = New System.Drawing.Size(24, 24)
        Me.pnlDisplay5.TabIndex = 24
        '
        'pnlDisplay6
        '
        Me.pnlDisplay6.Controls.Add(Me.chkDisplay6)
        Me.pnlDisplay6.Location = New System.Drawing.Point(163, 233)
        Me.pnlDisplay6.Name = "pnlDisplay6"
        Me.pnlDisplay6.Size = New System.Drawing.Size(24, 24)
        Me.pnlDisplay6.TabIndex = 29
        '
        'pnlDisplay7
        '
        Me.pnlDisplay7.Controls.Add(Me.chkDisplay7)
        Me.pnlDisplay7.Location = New System.Drawing.Point(163, 257)
        Me.pnlDisplay7.Name = "pnlDisplay7"
        Me.pnlDisplay7.Size = New System.Drawing.Size(24, 24)
        Me.pnlDisplay7.TabIndex = 34
        '
        'pnlDisplay8
        '
        Me.pnlDisplay8.Controls.Add(Me.chkDisplay8)
        Me.pnlDisplay8.Location = New System.Drawing.Point(163, 281)
        Me.pnlDisplay8.Name = "pnlDisplay8"
        Me.pnlDisplay8.Size = New System.Drawing.Size(24, 24)
        Me.pnlDisplay8.TabIndex = 39
        '
        'lblReducedTax1
        '
        Appearance37.TextHAlignAsString = "Left"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblReducedTax1.Appearance = Appearance37
        Me.lblReducedTax1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblReducedTax1.Location = New System.Drawing.Point(69, 116)
        Me.lblReducedTax1.Name = "lblReducedTax1"
        Me.lblReducedTax1.Size = New System.Drawing.Size(32, 20)
        Me.lblReducedTax1.TabIndex = 60
        Me.lblReducedTax1.Text = "軽減"
        '
        'lblReducedTax2
        '
        Appearance38.TextHAlignAsString = "Left"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblReducedTax2.Appearance = Appearance38
        Me.lblReducedTax2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblReducedTax2.Location = New System.Drawing.Point(69, 140)
        Me.lblReducedTax2.Name = "lblReducedTax2"
        Me.lblReducedTax2.Size = New System.Drawing.Size(32, 20)
        Me.lblReducedTax2.TabIndex = 61
        Me.lblReducedTax2.Text = "軽減"
        '
        'lblReducedTax3
        '
        Appearance41.TextHAlignAsString = "Left"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblReducedTax3.Appearance = Appearance41
        Me.lblReducedTax3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblReducedTax3.Location = New System.Drawing.Point(69, 164)
        Me.lblReducedTax3.Name = "lblReducedTax3"
        Me.lblReducedTax3.Size = New System.Drawing.Size(32, 20)
        Me.lblReducedTax3.TabIndex = 62
        Me.lblReducedTax3.Text = "軽減"
        '
        'lblReducedTax4
        '
        Appearance47.TextHAlignAsString = "Left"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblReducedTax4.Appearance = Appearance47
        Me.lblReducedTax4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblReducedTax4.Location = New System.Drawing.Point(69, 188)
        Me.lblReducedTax4.Name = "lblReducedTax4"
        Me.lblReducedTax4.Size = New System.Drawing.Size(32, 20)
        Me.lblReducedTax4.TabIndex = 63
        Me.lblReducedTax4.Text = "軽減"
        '
        'lblReducedTax5
        '
        Appearance46.TextHAlignAsString = "Left"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblReducedTax5.Appearance = Appearance46
        Me.lblReducedTax5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblReducedTax5.Location = New System.Drawing.Point(69, 212)
        Me.lblReducedTax5.Name = "lblReducedTax5"
        Me.lblReducedTax5.Size = New System.Drawing.Size(32, 20)
        Me.lblReducedTax5.TabIndex = 64
        Me.lblReducedTax5.Text = "軽減"
        '
        'lblReducedTax6
        '
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblReducedTax6.Appearance = Appearance1
        Me.lblReducedTax6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblReducedTax6.Location = New System.Drawing.Point(69, 236)
        Me.lblReducedTax6.Name = "lblReducedTax6"
        Me.lblReducedTax6.Size = New System.Drawing.Size(32, 20)
        Me.lblReducedTax6.TabIndex = 65
        Me.lblReducedTax6.Text = "軽減"
        '
        'lblReducedTax7
        '
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblReducedTax7.Appearance = Appearance2
        Me.lblReducedTax7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblReducedTax7.Location = New System.Drawing.Point(69, 260)
        Me.lblReducedTax7.Name = "lblReducedTax7"
        Me.lblReducedTax7.Size = New System.Drawing.Size(32, 20)
        Me.lblReducedTax7.TabIndex = 66
        Me.lblReducedTax7.Text = "軽減"
        '
        'lblReducedTax8
        '
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblReducedTax8.Appearance = Appearance3
        Me.lblReducedTax8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblReducedTax8.Location = New System.Drawing.Point(69, 284)
        Me.lblReducedTax8.Name = "lblReducedTax8"
        Me.lblReducedTax8.Size = New System.Drawing.Size(32, 20)
        Me.lblReducedTax8.TabIndex = 67
        Me.lblReducedTax8.Text = "軽減"
        '
        'ZaiSpZeiritsuSettei
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Controls.Add(Me.pnlDisplay1)
        Me.Controls.Add(Me.lblDisplay)
        Me.Controls.Add(Me.lblReducedTax8)
        Me.Controls.Add(Me.lblReducedTax7)
        Me.Controls.Add(Me.lblReducedTax6)
        Me.Controls.Add(Me.lblReducedTax5)
        Me.Controls.Add(Me.lblReducedTax4)
        Me.Controls.Add(Me.lblReducedTax3)
        Me.Controls.Add(Me.lblReducedTax2)
        Me.Controls.Add(Me.lblReducedTax1)
        Me.Controls.Add(Me.pnlDisplay8)
        Me.Controls.Add(Me.pnlDisplay7)
        Me.Controls.Add(Me.pnlDisplay6)
        Me.Controls.Add(Me.pnlDisplay5)
        Me.Controls.Add(Me.pnlDisplay4)
        Me.Controls.Add(Me.pnlDisplay3)
        Me.Controls.Add(Me.pnlDisplay2)
        Me.Controls.Add(Me.lblGYMD)
        Me.Controls.Add(Me.txtNationalTexRate7)
        Me.Controls.Add(Me.txtNationalTexRate8)
        Me.Controls.Add(Me.txtNationalTexRate1)
        Me.Controls.Add(Me.txtNationalTexRate2)
        Me.Controls.Add(Me.txtNationalTexRate3)
        Me.Controls.Add(Me.txtNationalTexRate4)
        Me.Controls.Add(Me.txtNationalTexRate5)
        Me.Controls.Add(Me.txtNationalTexRate6)
        Me.Controls.Add(Me.txtZeiritsu7)
        Me.Controls.Add(Me.txtZeiritsu8)
        Me.Controls.Add(Me.txtZeiritsuKbn7)
        Me.Controls.Add(Me.txtZeiritsuKbn8)
        Me.Controls.Add(Me.txtZeiritsu1)
        Me.Controls.Add(Me.txtZeiritsu2)
        Me.Controls.Add(Me.txtZeiritsu3)
        Me.Controls.Add(Me.txtZeiritsu4)
        Me.Controls.Add(Me.txtZeiritsu5)
        Me.Controls.Add(Me.txtZeiritsu6)
        Me.Controls.Add(Me.txtZeiritsuKbn1)
        Me.Controls.Add(Me.JalnorexLine4)
        Me.Controls.Add(Me.JalnorexLine3)
        Me.Controls.Add(Me.JalnorexLine2)
        Me.Controls.Add(Me.lblNumber)
        Me.Controls.Add(Me.lblTekiyoKaishiDate)
        Me.Controls.Add(Me.txtZeiritsuKbn2)
        Me.Controls.Add(Me.txtZeiritsuKbn3)
        Me.Controls.Add(Me.txtZeiritsuKbn4)
        Me.Controls.Add(Me.txtZeiritsuKbn5)
        Me.Controls.Add(Me.txtZeiritsuKbn6)
        Me.Controls.Add(Me.lineFocus1)
        Me.Controls.Add(Me.lblNationalTexRate)
        Me.Controls.Add(Me.lblReducedTax)
        Me.Controls.Add(Me.lblZeiritsu)
        Me.Controls.Add(Me.lineFocus2)
        Me.Controls.Add(Me.lineFocus3)
        Me.Controls.Add(Me.lineFocus4)
        Me.Controls.Add(Me.lineFocus5)
        Me.Controls.Add(Me.lineFocus6)
        Me.Controls.Add(Me.lineFocus7)
        Me.Controls.Add(Me.lineFocus8)
        Me.Controls.Add(Me.JalnorexLine1)
        Me.DoubleBuffered = True
        Me.Name = "ZaiSpZeiritsuSettei"
        Me.Size = New System.Drawing.Size(200, 308)
        CType(Me.txtZeiritsuKbn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsuKbn2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsuKbn3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsuKbn4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsuKbn5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsuKbn6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsu4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsu5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsu6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDisplay6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDisplay5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDisplay4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDisplay3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDisplay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDisplay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDisplay8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDisplay7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsu7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsu8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsuKbn7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsuKbn8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNationalTexRate7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNationalTexRate8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNationalTexRate1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNationalTexRate2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNationalTexRate3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNationalTexRate4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNationalTexRate5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNationalTexRate6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDisplay1.ResumeLayout(False)
        Me.pnlDisplay2.ResumeLayout(False)
        Me.pnlDisplay3.ResumeLayout(False)
        Me.pnlDisplay4.ResumeLayout(False)
        Me.pnlDisplay5.ResumeLayout(False)
        Me.pnlDisplay6.ResumeLayout(False)
        Me.pnlDisplay7.ResumeLayout(False)
        Me.pnlDisplay8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
