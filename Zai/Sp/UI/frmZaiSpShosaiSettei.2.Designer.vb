Partial Class frmZaiSpShosaiSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'メモ: プロシージャは FORM デザイナで必要です。
    'FORM デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpbNameKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblNameKbn3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNameKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlNameKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optNameKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNameKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclNameKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblNameKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlNameKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtShiteiHyojiNameM = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtShiteiHyojiNameP = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtShiteiHyojiNameH = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclShiteiNameM = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclShiteiNameP = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclShiteiNameH = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlNameKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtShiteiNameM = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtShiteiNameP = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclShiteiNameM2 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclShiteiNameP2 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKamokuNumber = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbSeiFuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.uclSeiFuNameKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optSeiFuKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSeiFuKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblSeiFuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbHasseiHyogenKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optHasseiHyogenKbn3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optHasseiHyogenKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optHasseiHyogenKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optHasseiHyogenKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclHasseiHyogenKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblHasseiHyogenKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbZeroOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optZeroOutputKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optZeroOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optZeroOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclZeroOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblZeroOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbCodeOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optCodeOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optCodeOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclCodeOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblCodeOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbNameKakkoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.uclNameKakkoKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optNameKakkoKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNameKakkoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNameKakkoKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNameKakkoKbn3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblNameKakkoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbKingakuKakkoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.uclKingakuKakkoKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optKingakuKakkoKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKingakuKakkoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKingakuKakkoKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKingakuKakkoKbn3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblKingakuKakkoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbKasenKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.uclKasenKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optKasenKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKasenKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKasenKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblKasenKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbKessanHokokushoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.gpbMeishoShutsuryokuIchiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optMeishoShutsuryokuIchiKbn3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optMeishoShutsuryokuIchiKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optMeishoShutsuryokuIchiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optMeishoShutsuryokuIchiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclMeishoShutsuryokuIchiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblMeishoShutsuryokuIchiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbHaichiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optHaichiKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optHaichiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optHaichiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclHaichiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblHaichiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbKingakuOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optKingakuOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKingakuOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKingakuOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblKingakuOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKamokuCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKamokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        CType(Me.gpbNameKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNameKbn.SuspendLayout()
        Me.pnlNameKbn.SuspendLayout()
        Me.pnlNameKbn1.SuspendLayout()
        CType(Me.txtShiteiHyojiNameM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiteiHyojiNameP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiteiHyojiNameH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNameKbn0.SuspendLayout()
        CType(Me.txtShiteiNameM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiteiNameP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbSeiFuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSeiFuKbn.SuspendLayout()
        CType(Me.gpbHasseiHyogenKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHasseiHyogenKbn.SuspendLayout()
        CType(Me.gpbZeroOutputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbZeroOutputKbn.SuspendLayout()
        CType(Me.gpbCodeOutputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbCodeOutputKbn.SuspendLayout()
        CType(Me.gpbNameKakkoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNameKakkoKbn.SuspendLayout()
        CType(Me.gpbKingakuKakkoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKingakuKakkoKbn.SuspendLayout()
        CType(Me.gpbKasenKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKasenKbn.SuspendLayout()
        CType(Me.gpbKessanHokokushoSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanHokokushoSettei.SuspendLayout()
        CType(Me.gpbMeishoShutsuryokuIchiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbMeishoShutsuryokuIchiKbn.SuspendLayout()
        CType(Me.gpbHaichiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHaichiKbn.SuspendLayout()
        CType(Me.gpbKingakuOutputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKingakuOutputKbn.SuspendLayout()
        CType(Me.txtKamokuCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F12KeyText = "閉じる"
        Me.uclBaseFunction.SF12KeyText = ""
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 13
        '
        'gpbNameKbn
        '
        Me.gpbNameKbn.Controls.Add(Me.lblNameKbn3)
        Me.gpbNameKbn.Controls.Add(Me.lblNameKbn2)
        Me.gpbNameKbn.Controls.Add(Me.pnlNameKbn)
        Me.gpbNameKbn.Controls.Add(Me.uclNameKbn)
        Me.gpbNameKbn.Controls.Add(Me.lblNameKbn1)
        Me.gpbNameKbn.Controls.Add(Me.pnlNameKbn1)
        Me.gpbNameKbn.Controls.Add(Me.pnlNameKbn0)
        Me.gpbNameKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbNameKbn.HeaderAppearance = Appearance1
        Me.gpbNameKbn.Location = New System.Drawing.Point(16, 72)
        Me.gpbNameKbn.Name = "gpbNameKbn"
        Me.gpbNameKbn.Size = New System.Drawing.Size(476, 198)
        Me.gpbNameKbn.TabIndex = 4
        Me.gpbNameKbn.Text = "名称区分"
        '
        'lblNameKbn3
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblNameKbn3.Appearance = Appearance2
        Me.lblNameKbn3.JustifyFull = True
        Me.lblNameKbn3.Location = New System.Drawing.Point(16, 54)
        Me.lblNameKbn3.Name = "lblNameKbn3"
        Me.lblNameKbn3.Size = New System.Drawing.Size(224, 20)
        Me.lblNameKbn3.TabIndex = 2
        Me.lblNameKbn3.Text = "「指定」を選択してください。"
        '
        'lblNameKbn2
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblNameKbn2.Appearance = Appearance3
        Me.lblNameKbn2.JustifyFull = True
        Me.lblNameKbn2.Location = New System.Drawing.Point(16, 39)
        Me.lblNameKbn2.Name = "lblNameKbn2"
        Me.lblNameKbn2.Size = New System.Drawing.Size(440, 20)
        Me.lblNameKbn2.TabIndex = 1
        Me.lblNameKbn2.Text = "するかを選択します。残高の正負によって名称が違う場合は、"
        '
        'pnlNameKbn
        '
        Me.pnlNameKbn.Controls.Add(Me.optNameKbn0)
        Me.pnlNameKbn.Controls.Add(Me.optNameKbn1)
        Me.pnlNameKbn.Location = New System.Drawing.Point(120, 75)
        Me.pnlNameKbn.Name = "pnlNameKbn"
        Me.pnlNameKbn.Size = New System.Drawing.Size(120, 20)
        Me.pnlNameKbn.TabIndex = 2
        '
        'optNameKbn0
        '
        Me.optNameKbn0.Checked = True
        Me.optNameKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optNameKbn0.Name = "optNameKbn0"
        Me.optNameKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optNameKbn0.TabIndex = 1
        Me.optNameKbn0.TabStop = True
        Me.optNameKbn0.Text = "自動"
        '
        'optNameKbn1
        '
        Me.optNameKbn1.Location = New System.Drawing.Point(64, 0)
        Me.optNameKbn1.Name = "optNameKbn1"
        Me.optNameKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optNameKbn1.TabIndex = 2
        Me.optNameKbn1.Text = "指定"
        '
        'uclNameKbn
        '
        Me.uclNameKbn.Location = New System.Drawing.Point(24, 75)
        Me.uclNameKbn.Name = "uclNameKbn"
        Me.uclNameKbn.Size = New System.Drawing.Size(88, 20)
        Me.uclNameKbn.TabIndex = 1
        Me.uclNameKbn.TabStop = False
        Me.uclNameKbn.Text = "名称区分"
        '
        'lblNameKbn1
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblNameKbn1.Appearance = Appearance4
        Me.lblNameKbn1.JustifyFull = True
        Me.lblNameKbn1.Location = New System.Drawing.Point(16, 24)
        Me.lblNameKbn1.Name = "lblNameKbn1"
        Me.lblNameKbn1.Size = New System.Drawing.Size(440, 20)
        Me.lblNameKbn1.TabIndex = 0
        Me.lblNameKbn1.Text = "科目名称欄に科目（合計）名称を自動で出力するか、名称を指定"
        '
        'pnlNameKbn1
        '
        Me.pnlNameKbn1.Controls.Add(Me.txtShiteiHyojiNameM)
        Me.pnlNameKbn1.Controls.Add(Me.txtShiteiHyojiNameP)
        Me.pnlNameKbn1.Controls.Add(Me.txtShiteiHyojiNameH)
        Me.pnlNameKbn1.Controls.Add(Me.uclShiteiNameM)
        Me.pnlNameKbn1.Controls.Add(Me.uclShiteiNameP)
        Me.pnlNameKbn1.Controls.Add(Me.uclShiteiNameH)
        Me.pnlNameKbn1.Location = New System.Drawing.Point(16, 97)
        Me.pnlNameKbn1.Name = "pnlNameKbn1"
        Me.pnlNameKbn1.Size = New System.Drawing.Size(440, 93)
        Me.pnlNameKbn1.TabIndex = 3
        '
        'txtShiteiHyojiNameM
        '
        Me.txtShiteiHyojiNameM.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiHyojiNameM.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtShiteiHyojiNameM.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiteiHyojiNameM.Location = New System.Drawing.Point(140, 60)
        Me.txtShiteiHyojiNameM.MaxLength = 16
        Me.txtShiteiHyojiNameM.Name = "txtShiteiHyojiNameM"
        Me.txtShiteiHyojiNameM.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiteiHyojiNameM.Size = New System.Drawing.Size(132, 20)
        Me.txtShiteiHyojiNameM.TabIndex = 8
        '
        'txtShiteiHyojiNameP
        '
        Me.txtShiteiHyojiNameP.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiHyojiNameP.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtShiteiHyojiNameP.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiteiHyojiNameP.Location = New System.Drawing.Point(140, 35)
        Me.txtShiteiHyojiNameP.MaxLength = 16
        Me.txtShiteiHyojiNameP.Name = "txtShiteiHyojiNameP"
        Me.txtShiteiHyojiNameP.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiteiHyojiNameP.Size = New System.Drawing.Size(132, 20)
        Me.txtShiteiHyojiNameP.TabIndex = 4
        '
        'txtShiteiHyojiNameH
        '
        Me.txtShiteiHyojiNameH.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiHyojiNameH.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtShiteiHyojiNameH.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiteiHyojiNameH.Location = New System.Drawing.Point(140, 10)
        Me.txtShiteiHyojiNameH.MaxLength = 16
        Me.txtShiteiHyojiNameH.Name = "txtShiteiHyojiNameH"
        Me.txtShiteiHyojiNameH.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiteiHyojiNameH.Size = New System.Drawing.Size(132, 20)
        Me.txtShiteiHyojiNameH.TabIndex = 2
        '
        'uclShiteiNameM
        '
        Me.uclShiteiNameM.Location = New System.Drawing.Point(8, 60)
        Me.uclShiteiNameM.Name = "uclShiteiNameM"
        Me.uclShiteiNameM.Size = New System.Drawing.Size(128, 20)
        Me.uclShiteiNameM.TabIndex = 5
        Me.uclShiteiNameM.TabStop = False
        Me.uclShiteiNameM.Text = "指定名称（負）"
        '
        'uclShiteiNameP
        '
        Me.uclShiteiNameP.Location = New System.Drawing.Point(8, 35)
        Me.uclShiteiNameP.Name = "uclShiteiNameP"
        Me.uclShiteiNameP.Size = New System.Drawing.Size(128, 20)
        Me.uclShiteiNameP.TabIndex = 3
        Me.uclShiteiNameP.TabStop = False
        Me.uclShiteiNameP.Text = "指定名称（正）"
        '
        'uclShiteiNameH
        '
        Me.uclShiteiNameH.Location = New System.Drawing.Point(8, 10)
        Me.uclShiteiNameH.Name = "uclShiteiNameH"
        Me.uclShiteiNameH.Size = New System.Drawing.Size(128, 20)
        Me.uclShiteiNameH.TabIndex = 1
        Me.uclShiteiNameH.TabStop = False
        Me.uclShiteiNameH.Text = "指定名称（標準）"
        '
        'pnlNameKbn0
        '
        Me.pnlNameKbn0.Controls.Add(Me.txtShiteiNameM)
        Me.pnlNameKbn0.Controls.Add(Me.txtShiteiNameP)
        Me.pnlNameKbn0.Controls.Add(Me.uclShiteiNameM2)
        Me.pnlNameKbn0.Controls.Add(Me.uclShiteiNameP2)
        Me.pnlNameKbn0.Location = New System.Drawing.Point(16, 97)
        Me.pnlNameKbn0.Name = "pnlNameKbn0"
        Me.pnlNameKbn0.Size = New System.Drawing.Size(440, 93)
        Me.pnlNameKbn0.TabIndex = 4
        '
        'txtShiteiNameM
        '
        Me.txtShiteiNameM.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiNameM.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtShiteiNameM.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiteiNameM.Location = New System.Drawing.Point(140, 35)
        Me.txtShiteiNameM.MaxLength = 30
        Me.txtShiteiNameM.Name = "txtShiteiNameM"
        Me.txtShiteiNameM.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiteiNameM.Size = New System.Drawing.Size(248, 20)
        Me.txtShiteiNameM.TabIndex = 4
        '
        'txtShiteiNameP
        '
        Me.txtShiteiNameP.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiNameP.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtShiteiNameP.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiteiNameP.Location = New System.Drawing.Point(140, 10)
        Me.txtShiteiNameP.MaxLength = 30
        Me.txtShiteiNameP.Name = "txtShiteiNameP"
        Me.txtShiteiNameP.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiteiNameP.Size = New System.Drawing.Size(248, 20)
        Me.txtShiteiNameP.TabIndex = 2
        '
        'uclShiteiNameM2
        '
        Me.uclShiteiNameM2.Location = New System.Drawing.Point(8, 35)
        Me.uclShiteiNameM2.Name = "uclShiteiNameM2"
        Me.uclShiteiNameM2.Size = New System.Drawing.Size(128, 20)
        Me.uclShiteiNameM2.TabIndex = 3
        Me.uclShiteiNameM2.TabStop = False
        Me.uclShiteiNameM2.Text = "指定名称（負）"
        '
        'uclShiteiNameP2
        '
        Me.uclShiteiNameP2.Location = New System.Drawing.Point(8, 10)
        Me.uclShiteiNameP2.Name = "uclShiteiNameP2"
        Me.uclShiteiNameP2.Size = New System.Drawing.Size(128, 20)
        Me.uclShiteiNameP2.TabIndex = 1
        Me.uclShiteiNameP2.TabStop = False
        Me.uclShiteiNameP2.Text = "指定名称（正）"
        '
        'uclKamokuNumber
        '
        Me.uclKamokuNumber.Location = New System.Drawing.Point(16, 48)
        Me.uclKamokuNumber.Name = "uclKamokuNumber"
        Me.uclKamokuNumber.Size = New System.Drawing.Size(32, 20)
        Me.uclKamokuNumber.TabIndex = 1
        Me.uclKamokuNumber.TabStop = False
        Me.uclKamokuNumber.Text = "No."
        '
        'gpbSeiFuKbn
        '
        Me.gpbSeiFuKbn.Controls.Add(Me.uclSeiFuNameKbn)
        Me.gpbSeiFuKbn.Controls.Add(Me.optSeiFuKbn0)
        Me.gpbSeiFuKbn.Controls.Add(Me.optSeiFuKbn1)
        Me.gpbSeiFuKbn.Controls.Add(Me.lblSeiFuKbn)
        Me.gpbSeiFuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbSeiFuKbn.HeaderAppearance = Appearance5
        Me.gpbSeiFuKbn.Location = New System.Drawing.Point(16, 270)
        Me.gpbSeiFuKbn.Name = "gpbSeiFuKbn"
        Me.gpbSeiFuKbn.Size = New System.Drawing.Size(476, 72)
        Me.gpbSeiFuKbn.TabIndex = 5
        Me.gpbSeiFuKbn.Text = "正負区分"
        '
        'uclSeiFuNameKbn
        '
        Me.uclSeiFuNameKbn.Location = New System.Drawing.Point(32, 45)
        Me.uclSeiFuNameKbn.Name = "uclSeiFuNameKbn"
        Me.uclSeiFuNameKbn.Size = New System.Drawing.Size(88, 20)
        Me.uclSeiFuNameKbn.TabIndex = 1
        Me.uclSeiFuNameKbn.TabStop = False
        Me.uclSeiFuNameKbn.Text = "正負区分"
        '
        'optSeiFuKbn0
        '
        Me.optSeiFuKbn0.Checked = True
        Me.optSeiFuKbn0.Location = New System.Drawing.Point(128, 45)
        Me.optSeiFuKbn0.Name = "optSeiFuKbn0"
        Me.optSeiFuKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optSeiFuKbn0.TabIndex = 2
        Me.optSeiFuKbn0.TabStop = True
        Me.optSeiFuKbn0.Text = "正"
        '
        'optSeiFuKbn1
        '
        Me.optSeiFuKbn1.Location = New System.Drawing.Point(191, 45)
        Me.optSeiFuKbn1.Name = "optSeiFuKbn1"
        Me.optSeiFuKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optSeiFuKbn1.TabIndex = 3
        Me.optSeiFuKbn1.Text = "負"
        '
        'lblSeiFuKbn
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblSeiFuKbn.Appearance = Appearance6
        Me.lblSeiFuKbn.JustifyFull = True
        Me.lblSeiFuKbn.Location = New System.Drawing.Point(16, 24)
        Me.lblSeiFuKbn.Name = "lblSeiFuKbn"
        Me.lblSeiFuKbn.Size = New System.Drawing.Size(392, 20)
        Me.lblSeiFuKbn.TabIndex = 1
        Me.lblSeiFuKbn.Text = "正負を逆転して表現する場合は「負」を選択します。"
        '
        'gpbHasseiHyogenKbn
        '
        Me.gpbHasseiHyogenKbn.Controls.Add(Me.optHasseiHyogenKbn3)
        Me.gpbHasseiHyogenKbn.Controls.Add(Me.optHasseiHyogenKbn2)
        Me.gpbHasseiHyogenKbn.Controls.Add(Me.optHasseiHyogenKbn1)
        Me.gpbHasseiHyogenKbn.Controls.Add(Me.optHasseiHyogenKbn0)
        Me.gpbHasseiHyogenKbn.Controls.Add(Me.uclHasseiHyogenKbn)
        Me.gpbHasseiHyogenKbn.Controls.Add(Me.lblHasseiHyogenKbn)
        Me.gpbHasseiHyogenKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance7.ForeColor = System.Drawing.Color.Blue
        Me.gpbHasseiHyogenKbn.HeaderAppearance = Appearance7
        Me.gpbHasseiHyogenKbn.Location = New System.Drawing.Point(508, 72)
        Me.gpbHasseiHyogenKbn.Name = "gpbHasseiHyogenKbn"
        Me.gpbHasseiHyogenKbn.Size = New System.Drawing.Size(476, 95)
        Me.gpbHasseiHyogenKbn.TabIndex = 9
        Me.gpbHasseiHyogenKbn.Text = "発生表現区分"
        '
        'optHasseiHyogenKbn3
        '
        Me.optHasseiHyogenKbn3.Location = New System.Drawing.Point(232, 69)
        Me.optHasseiHyogenKbn3.Name = "optHasseiHyogenKbn3"
        Me.optHasseiHyogenKbn3.Size = New System.Drawing.Size(88, 20)
        Me.optHasseiHyogenKbn3.TabIndex = 5
        Me.optHasseiHyogenKbn3.Text = "発生逆転"
        '
        'optHasseiHyogenKbn2
        '
        Me.optHasseiHyogenKbn2.Location = New System.Drawing.Point(156, 69)
        Me.optHasseiHyogenKbn2.Name = "optHasseiHyogenKbn2"
        Me.optHasseiHyogenKbn2.Size = New System.Drawing.Size(68, 20)
        Me.optHasseiHyogenKbn2.TabIndex = 4
        Me.optHasseiHyogenKbn2.Text = "合計"
        '
        'optHasseiHyogenKbn1
        '
        Me.optHasseiHyogenKbn1.Checked = True
        Me.optHasseiHyogenKbn1.Location = New System.Drawing.Point(352, 45)
        Me.optHasseiHyogenKbn1.Name = "optHasseiHyogenKbn1"
        Me.optHasseiHyogenKbn1.Size = New System.Drawing.Size(88, 20)
        Me.optHasseiHyogenKbn1.TabIndex = 3
        Me.optHasseiHyogenKbn1.TabStop = True
        Me.optHasseiHyogenKbn1.Text = "借貸発生"
        '
        'optHasseiHyogenKbn0
        '
        Me.optHasseiHyogenKbn0.Location = New System.Drawing.Point(156, 45)
        Me.optHasseiHyogenKbn0.Name = "optHasseiHyogenKbn0"
        Me.optHasseiHyogenKbn0.Size = New System.Drawing.Size(188, 20)
        Me.optHasseiHyogenKbn0.TabIndex = 2
        Me.optHasseiHyogenKbn0.Text = "基本出力情報設定に従う"
        '
        'uclHasseiHyogenKbn
        '
        Me.uclHasseiHyogenKbn.Location = New System.Drawing.Point(32, 45)
        Me.uclHasseiHyogenKbn.Name = "uclHasseiHyogenKbn"
        Me.uclHasseiHyogenKbn.Size = New System.Drawing.Size(116, 20)
        Me.uclHasseiHyogenKbn.TabIndex = 1
        Me.uclHasseiHyogenKbn.TabStop = False
        Me.uclHasseiHyogenKbn.Text = "発生表現区分"
        '
        'lblHasseiHyogenKbn
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblHasseiHyogenKbn.Appearance = Appearance8
        Me.lblHasseiHyogenKbn.JustifyFull = True
        Me.lblHasseiHyogenKbn.Location = New System.Drawing.Point(16, 24)
        Me.lblHasseiHyogenKbn.Name = "lblHasseiHyogenKbn"
        Me.lblHasseiHyogenKbn.Size = New System.Drawing.Size(216, 20)
        Me.lblHasseiHyogenKbn.TabIndex = 2
        Me.lblHasseiHyogenKbn.Text = "発生金額の表現を選択します。"
        '
        'gpbZeroOutputKbn
        '
        Me.gpbZeroOutputKbn.Controls.Add(Me.optZeroOutputKbn2)
        Me.gpbZeroOutputKbn.Controls.Add(Me.optZeroOutputKbn1)
        Me.gpbZeroOutputKbn.Controls.Add(Me.optZeroOutputKbn0)
        Me.gpbZeroOutputKbn.Controls.Add(Me.uclZeroOutputKbn)
        Me.gpbZeroOutputKbn.Controls.Add(Me.lblZeroOutputKbn)
        Me.gpbZeroOutputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance9.ForeColor = System.Drawing.Color.Blue
        Me.gpbZeroOutputKbn.HeaderAppearance = Appearance9
        Me.gpbZeroOutputKbn.Location = New System.Drawing.Point(508, 173)
        Me.gpbZeroOutputKbn.Name = "gpbZeroOutputKbn"
        Me.gpbZeroOutputKbn.Size = New System.Drawing.Size(476, 97)
        Me.gpbZeroOutputKbn.TabIndex = 10
        Me.gpbZeroOutputKbn.Text = "0円出力区分"
        '
        'optZeroOutputKbn2
        '
        Me.optZeroOutputKbn2.Location = New System.Drawing.Point(156, 69)
        Me.optZeroOutputKbn2.Name = "optZeroOutputKbn2"
        Me.optZeroOutputKbn2.Size = New System.Drawing.Size(92, 20)
        Me.optZeroOutputKbn2.TabIndex = 4
        Me.optZeroOutputKbn2.Text = "０円を出力"
        '
        'optZeroOutputKbn1
        '
        Me.optZeroOutputKbn1.Location = New System.Drawing.Point(304, 45)
        Me.optZeroOutputKbn1.Name = "optZeroOutputKbn1"
        Me.optZeroOutputKbn1.Size = New System.Drawing.Size(112, 20)
        Me.optZeroOutputKbn1.TabIndex = 3
        Me.optZeroOutputKbn1.Text = "名称のみ出力"
        '
        'optZeroOutputKbn0
        '
        Me.optZeroOutputKbn0.Checked = True
        Me.optZeroOutputKbn0.Location = New System.Drawing.Point(156, 45)
        Me.optZeroOutputKbn0.Name = "optZeroOutputKbn0"
        Me.optZeroOutputKbn0.Size = New System.Drawing.Size(140, 20)
        Me.optZeroOutputKbn0.TabIndex = 2
        Me.optZeroOutputKbn0.TabStop = True
        Me.optZeroOutputKbn0.Text = "明細を出力しない"
        '
        'uclZeroOutputKbn
        '
        Me.uclZeroOutputKbn.Location = New System.Drawing.Point(32, 45)
        Me.uclZeroOutputKbn.Name = "uclZeroOutputKbn"
        Me.uclZeroOutputKbn.Size = New System.Drawing.Size(116, 20)
        Me.uclZeroOutputKbn.TabIndex = 1
        Me.uclZeroOutputKbn.TabStop = False
        Me.uclZeroOutputKbn.Text = "０円出力区分"
        '
        'lblZeroOutputKbn
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblZeroOutputKbn.Appearance = Appearance10
        Me.lblZeroOutputKbn.JustifyFull = True
        Me.lblZeroOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.lblZeroOutputKbn.Name = "lblZeroOutputKbn"
        Me.lblZeroOutputKbn.Size = New System.Drawing.Size(328, 20)
        Me.lblZeroOutputKbn.TabIndex = 3
        Me.lblZeroOutputKbn.Text = "金額が０円の場合の出力方法について選択します。"
        '
        'gpbCodeOutputKbn
        '
        Me.gpbCodeOutputKbn.Controls.Add(Me.optCodeOutputKbn1)
        Me.gpbCodeOutputKbn.Controls.Add(Me.optCodeOutputKbn0)
        Me.gpbCodeOutputKbn.Controls.Add(Me.uclCodeOutputKbn)
        Me.gpbCodeOutputKbn.Controls.Add(Me.lblCodeOutputKbn)
        Me.gpbCodeOutputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance11.ForeColor = System.Drawing.Color.Blue
        Me.gpbCodeOutputKbn.HeaderAppearance = Appearance11
        Me.gpbCodeOutputKbn.Location = New System.Drawing.Point(508, 280)
        Me.gpbCodeOutputKbn.Name = "gpbCodeOutputKbn"
        Me.gpbCodeOutputKbn.Size = New System.Drawing.Size(476, 72)
        Me.gpbCodeOutputKbn.TabIndex = 11
        Me.gpbCodeOutputKbn.Text = "科目コード区分"
        '
        'optCodeOutputKbn1
        '
        Me.optCodeOutputKbn1.Location = New System.Drawing.Point(240, 45)
        Me.optCodeOutputKbn1.Name = "optCodeOutputKbn1"
        Me.optCodeOutputKbn1.Size = New System.Drawing.Size(168, 20)
        Me.optCodeOutputKbn1.TabIndex = 3
        Me.optCodeOutputKbn1.Text = "先頭科目の科目コード"
        '
        'optCodeOutputKbn0
        '
        Me.optCodeOutputKbn0.Checked = True
        Me.optCodeOutputKbn0.Location = New System.Drawing.Point(156, 45)
        Me.optCodeOutputKbn0.Name = "optCodeOutputKbn0"
        Me.optCodeOutputKbn0.Size = New System.Drawing.Size(76, 20)
        Me.optCodeOutputKbn0.TabIndex = 2
        Me.optCodeOutputKbn0.TabStop = True
        Me.optCodeOutputKbn0.Text = """****"""
        '
        'uclCodeOutputKbn
        '
        Me.uclCodeOutputKbn.Location = New System.Drawing.Point(32, 45)
        Me.uclCodeOutputKbn.Name = "uclCodeOutputKbn"
        Me.uclCodeOutputKbn.Size = New System.Drawing.Size(116, 20)
        Me.uclCodeOutputKbn.TabIndex = 1
        Me.uclCodeOutputKbn.TabStop = False
        Me.uclCodeOutputKbn.Text = "科目コード区分"
        '
        'lblCodeOutputKbn
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblCodeOutputKbn.Appearance = Appearance12
        Me.lblCodeOutputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCodeOutputKbn.JustifyFull = True
        Me.lblCodeOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.lblCodeOutputKbn.Name = "lblCodeOutputKbn"
        Me.lblCodeOutputKbn.Size = New System.Drawing.Size(388, 20)
        Me.lblCodeOutputKbn.TabIndex = 2
        Me.lblCodeOutputKbn.Text = "科目を合算する場合の科目コード出力について選択します。"
        '
        'gpbNameKakkoKbn
        '
        Me.gpbNameKakkoKbn.Controls.Add(Me.uclNameKakkoKbn)
        Me.gpbNameKakkoKbn.Controls.Add(Me.optNameKakkoKbn0)
        Me.gpbNameKakkoKbn.Controls.Add(Me.optNameKakkoKbn1)
        Me.gpbNameKakkoKbn.Controls.Add(Me.optNameKakkoKbn2)
        Me.gpbNameKakkoKbn.Controls.Add(Me.optNameKakkoKbn3)
        Me.gpbNameKakkoKbn.Controls.Add(Me.lblNameKakkoKbn)
        Me.gpbNameKakkoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance13.ForeColor = System.Drawing.Color.Blue
        Me.gpbNameKakkoKbn.HeaderAppearance = Appearance13
        Me.gpbNameKakkoKbn.Location = New System.Drawing.Point(16, 343)
        Me.gpbNameKakkoKbn.Name = "gpbNameKakkoKbn"
        Me.gpbNameKakkoKbn.Size = New System.Drawing.Size(476, 72)
        Me.gpbNameKakkoKbn.TabIndex = 6
        Me.gpbNameKakkoKbn.Text = "名称括弧区分"
        '
        'uclNameKakkoKbn
        '
        Me.uclNameKakkoKbn.Location = New System.Drawing.Point(32, 45)
        Me.uclNameKakkoKbn.Name = "uclNameKakkoKbn"
        Me.uclNameKakkoKbn.Size = New System.Drawing.Size(125, 20)
        Me.uclNameKakkoKbn.TabIndex = 1
        Me.uclNameKakkoKbn.TabStop = False
        Me.uclNameKakkoKbn.Text = "名称括弧区分"
        '
        'optNameKakkoKbn0
        '
        Me.optNameKakkoKbn0.Checked = True
        Me.optNameKakkoKbn0.Location = New System.Drawing.Point(165, 45)
        Me.optNameKakkoKbn0.Name = "optNameKakkoKbn0"
        Me.optNameKakkoKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optNameKakkoKbn0.TabIndex = 2
        Me.optNameKakkoKbn0.TabStop = True
        Me.optNameKakkoKbn0.Text = "なし"
        '
        'optNameKakkoKbn1
        '
        Me.optNameKakkoKbn1.Location = New System.Drawing.Point(229, 45)
        Me.optNameKakkoKbn1.Name = "optNameKakkoKbn1"
        Me.optNameKakkoKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optNameKakkoKbn1.TabIndex = 3
        Me.optNameKakkoKbn1.Text = "【】"
        '
        'optNameKakkoKbn2
        '
        Me.optNameKakkoKbn2.Location = New System.Drawing.Point(293, 45)
        Me.optNameKakkoKbn2.Name = "optNameKakkoKbn2"
        Me.optNameKakkoKbn2.Size = New System.Drawing.Size(56, 20)
        Me.optNameKakkoKbn2.TabIndex = 4
        Me.optNameKakkoKbn2.Text = "〔〕"
        '
        'optNameKakkoKbn3
        '
        Me.optNameKakkoKbn3.Location = New System.Drawing.Point(357, 45)
        Me.optNameKakkoKbn3.Name = "optNameKakkoKbn3"
        Me.optNameKakkoKbn3.Size = New System.Drawing.Size(56, 20)
        Me.optNameKakkoKbn3.TabIndex = 5
        Me.optNameKakkoKbn3.Text = "（）"
        '
        'lblNameKakkoKbn
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblNameKakkoKbn.Appearance = Appearance14
        Me.lblNameKakkoKbn.JustifyFull = True
        Me.lblNameKakkoKbn.Location = New System.Drawing.Point(16, 24)
        Me.lblNameKakkoKbn.Name = "lblNameKakkoKbn"
        Me.lblNameKakkoKbn.Size = New System.Drawing.Size(240, 20)
        Me.lblNameKakkoKbn.TabIndex = 1
        Me.lblNameKakkoKbn.Text = "名称の括弧の形状を選択します。"
        '
        'gpbKingakuKakkoKbn
        '
        Me.gpbKingakuKakkoKbn.Controls.Add(Me.uclKingakuKakkoKbn)
        Me.gpbKingakuKakkoKbn.Controls.Add(Me.optKingakuKakkoKbn0)
        Me.gpbKingakuKakkoKbn.Controls.Add(Me.optKingakuKakkoKbn1)
        Me.gpbKingakuKakkoKbn.Controls.Add(Me.optKingakuKakkoKbn2)
        Me.gpbKingakuKakkoKbn.Controls.Add(Me.optKingakuKakkoKbn3)
        Me.gpbKingakuKakkoKbn.Controls.Add(Me.lblKingakuKakkoKbn)
        Me.gpbKingakuKakkoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance15.ForeColor = System.Drawing.Color.Blue
        Me.gpbKingakuKakkoKbn.HeaderAppearance = Appearance15
        Me.gpbKingakuKakkoKbn.Location = New System.Drawing.Point(16, 416)
        Me.gpbKingakuKakkoKbn.Name = "gpbKingakuKakkoKbn"
        Me.gpbKingakuKakkoKbn.Size = New System.Drawing.Size(476, 72)
        Me.gpbKingakuKakkoKbn.TabIndex = 7
        Me.gpbKingakuKakkoKbn.Text = "金額括弧区分"
        '
        'uclKingakuKakkoKbn
        '
        Me.uclKingakuKakkoKbn.Location = New System.Drawing.Point(32, 45)
        Me.uclKingakuKakkoKbn.Name = "uclKingakuKakkoKbn"
        Me.uclKingakuKakkoKbn.Size = New System.Drawing.Size(125, 20)
        Me.uclKingakuKakkoKbn.TabIndex = 1
        Me.uclKingakuKakkoKbn.TabStop = False
        Me.uclKingakuKakkoKbn.Text = "金額括弧区分"
        '
        'optKingakuKakkoKbn0
        '
        Me.optKingakuKakkoKbn0.Checked = True
        Me.optKingakuKakkoKbn0.Location = New System.Drawing.Point(165, 45)
        Me.optKingakuKakkoKbn0.Name = "optKingakuKakkoKbn0"
        Me.optKingakuKakkoKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optKingakuKakkoKbn0.TabIndex = 2
        Me.optKingakuKakkoKbn0.TabStop = True
        Me.optKingakuKakkoKbn0.Text = "なし"
        '
        'optKingakuKakkoKbn1
        '
        Me.optKingakuKakkoKbn1.Location = New System.Drawing.Point(229, 45)
        Me.optKingakuKakkoKbn1.Name = "optKingakuKakkoKbn1"
        Me.optKingakuKakkoKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optKingakuKakkoKbn1.TabIndex = 3
        Me.optKingakuKakkoKbn1.Text = "【】"
        '
        'optKingakuKakkoKbn2
        '
        Me.optKingakuKakkoKbn2.Location = New System.Drawing.Point(293, 45)
        Me.optKingakuKakkoKbn2.Name = "optKingakuKakkoKbn2"
        Me.optKingakuKakkoKbn2.Size = New System.Drawing.Size(56, 20)
        Me.optKingakuKakkoKbn2.TabIndex = 4
        Me.optKingakuKakkoKbn2.Text = "〔〕"
        '
        'optKingakuKakkoKbn3
        '
        Me.optKingakuKakkoKbn3.Location = New System.Drawing.Point(357, 45)
        Me.optKingakuKakkoKbn3.Name = "optKingakuKakkoKbn3"
        Me.optKingakuKakkoKbn3.Size = New System.Drawing.Size(56, 20)
        Me.optKingakuKakkoKbn3.TabIndex = 5
        Me.optKingakuKakkoKbn3.Text = "（）"
        '
        'lblKingakuKakkoKbn
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKingakuKakkoKbn.Appearance = Appearance16
        Me.lblKingakuKakkoKbn.JustifyFull = True
        Me.lblKingakuKakkoKbn.Location = New System.Drawing.Point(16, 24)
        Me.lblKingakuKakkoKbn.Name = "lblKingakuKakkoKbn"
        Me.lblKingakuKakkoKbn.Size = New System.Drawing.Size(240, 20)
        Me.lblKingakuKakkoKbn.TabIndex = 1
        Me.lblKingakuKakkoKbn.Text = "金額の括弧の形状を選択します。"
        '
        'gpbKasenKbn
        '
        Me.gpbKasenKbn.Controls.Add(Me.uclKasenKbn)
        Me.gpbKasenKbn.Controls.Add(Me.optKasenKbn0)
        Me.gpbKasenKbn.Controls.Add(Me.optKasenKbn1)
        Me.gpbKasenKbn.Controls.Add(Me.optKasenKbn2)
        Me.gpbKasenKbn.Controls.Add(Me.lblKasenKbn)
        Me.gpbKasenKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance17.ForeColor = System.Drawing.Color.Blue
        Me.gpbKasenKbn.HeaderAppearance = Appearance17
        Me.gpbKasenKbn.Location = New System.Drawing.Point(16, 489)
        Me.gpbKasenKbn.Name = "gpbKasenKbn"
        Me.gpbKasenKbn.Size = New System.Drawing.Size(476, 72)
        Me.gpbKasenKbn.TabIndex = 8
        Me.gpbKasenKbn.Text = "下線・網掛け区分"
        '
        'uclKasenKbn
        '
        Me.uclKasenKbn.Location = New System.Drawing.Point(32, 45)
        Me.uclKasenKbn.Name = "uclKasenKbn"
        Me.uclKasenKbn.Size = New System.Drawing.Size(88, 20)
        Me.uclKasenKbn.TabIndex = 1
        Me.uclKasenKbn.TabStop = False
        Me.uclKasenKbn.Text = "下線区分"
        '
        'optKasenKbn0
        '
        Me.optKasenKbn0.Checked = True
        Me.optKasenKbn0.Location = New System.Drawing.Point(128, 45)
        Me.optKasenKbn0.Name = "optKasenKbn0"
        Me.optKasenKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optKasenKbn0.TabIndex = 2
        Me.optKasenKbn0.TabStop = True
        Me.optKasenKbn0.Text = "細線"
        '
        'optKasenKbn1
        '
        Me.optKasenKbn1.Location = New System.Drawing.Point(191, 45)
        Me.optKasenKbn1.Name = "optKasenKbn1"
        Me.optKasenKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optKasenKbn1.TabIndex = 3
        Me.optKasenKbn1.Text = "実線"
        '
        'optKasenKbn2
        '
        Me.optKasenKbn2.Location = New System.Drawing.Point(255, 45)
        Me.optKasenKbn2.Name = "optKasenKbn2"
        Me.optKasenKbn2.Size = New System.Drawing.Size(56, 20)
        Me.optKasenKbn2.TabIndex = 4
        Me.optKasenKbn2.Text = "太線"
        '
        'lblKasenKbn
        '
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblKasenKbn.Appearance = Appearance18
        Me.lblKasenKbn.JustifyFull = True
        Me.lblKasenKbn.Location = New System.Drawing.Point(16, 24)
        Me.lblKasenKbn.Name = "lblKasenKbn"
        Me.lblKasenKbn.Size = New System.Drawing.Size(160, 20)
        Me.lblKasenKbn.TabIndex = 1
        Me.lblKasenKbn.Text = "下線を選択します。"
        '
        'gpbKessanHokokushoSettei
        '
        Me.gpbKessanHokokushoSettei.Controls.Add(Me.gpbMeishoShutsuryokuIchiKbn)
        Me.gpbKessanHokokushoSettei.Controls.Add(Me.gpbHaichiKbn)
        Me.gpbKessanHokokushoSettei.Controls.Add(Me.gpbKingakuOutputKbn)
        Me.gpbKessanHokokushoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance19.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanHokokushoSettei.HeaderAppearance = Appearance19
        Me.gpbKessanHokokushoSettei.Location = New System.Drawing.Point(508, 280)
        Me.gpbKessanHokokushoSettei.Name = "gpbKessanHokokushoSettei"
        Me.gpbKessanHokokushoSettei.Size = New System.Drawing.Size(476, 280)
        Me.gpbKessanHokokushoSettei.TabIndex = 12
        Me.gpbKessanHokokushoSettei.Text = "決算報告書設定"
        '
        'gpbMeishoShutsuryokuIchiKbn
        '
        Me.gpbMeishoShutsuryokuIchiKbn.Controls.Add(Me.optMeishoShutsuryokuIchiKbn3)
        Me.gpbMeishoShutsuryokuIchiKbn.Controls.Add(Me.optMeishoShutsuryokuIchiKbn2)
        Me.gpbMeishoShutsuryokuIchiKbn.Controls.Add(Me.optMeishoShutsuryokuIchiKbn1)
        Me.gpbMeishoShutsuryokuIchiKbn.Controls.Add(Me.optMeishoShutsuryokuIchiKbn0)
        Me.gpbMeishoShutsuryokuIchiKbn.Controls.Add(Me.uclMeishoShutsuryokuIchiKbn)
        Me.gpbMeishoShutsuryokuIchiKbn.Controls.Add(Me.lblMeishoShutsuryokuIchiKbn)
        Appearance20.ForeColor = System.Drawing.Color.Blue
        Me.gpbMeishoShutsuryokuIchiKbn.HeaderAppearance = Appearance20
        Me.gpbMeishoShutsuryokuIchiKbn.Location = New System.Drawing.Point(16, 200)
        Me.gpbMeishoShutsuryokuIchiKbn.Name = "gpbMeishoShutsuryokuIchiKbn"
        Me.gpbMeishoShutsuryokuIchiKbn.Size = New System.Drawing.Size(424, 72)
        Me.gpbMeishoShutsuryokuIchiKbn.TabIndex = 3
        Me.gpbMeishoShutsuryokuIchiKbn.Text = "名称出力位置区分"
        '
        'optMeishoShutsuryokuIchiKbn3
        '
        Me.optMeishoShutsuryokuIchiKbn3.Location = New System.Drawing.Point(296, 45)
        Me.optMeishoShutsuryokuIchiKbn3.Name = "optMeishoShutsuryokuIchiKbn3"
        Me.optMeishoShutsuryokuIchiKbn3.Size = New System.Drawing.Size(56, 20)
        Me.optMeishoShutsuryokuIchiKbn3.TabIndex = 6
        Me.optMeishoShutsuryokuIchiKbn3.Text = "3段"
        '
        'optMeishoShutsuryokuIchiKbn2
        '
        Me.optMeishoShutsuryokuIchiKbn2.Location = New System.Drawing.Point(240, 45)
        Me.optMeishoShutsuryokuIchiKbn2.Name = "optMeishoShutsuryokuIchiKbn2"
        Me.optMeishoShutsuryokuIchiKbn2.Size = New System.Drawing.Size(56, 20)
        Me.optMeishoShutsuryokuIchiKbn2.TabIndex = 5
        Me.optMeishoShutsuryokuIchiKbn2.Text = "2段"
        '
        'optMeishoShutsuryokuIchiKbn1
        '
        Me.optMeishoShutsuryokuIchiKbn1.Location = New System.Drawing.Point(184, 45)
        Me.optMeishoShutsuryokuIchiKbn1.Name = "optMeishoShutsuryokuIchiKbn1"
        Me.optMeishoShutsuryokuIchiKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optMeishoShutsuryokuIchiKbn1.TabIndex = 3
        Me.optMeishoShutsuryokuIchiKbn1.Text = "1段"
        '
        'optMeishoShutsuryokuIchiKbn0
        '
        Me.optMeishoShutsuryokuIchiKbn0.Checked = True
        Me.optMeishoShutsuryokuIchiKbn0.Location = New System.Drawing.Point(128, 45)
        Me.optMeishoShutsuryokuIchiKbn0.Name = "optMeishoShutsuryokuIchiKbn0"
        Me.optMeishoShutsuryokuIchiKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optMeishoShutsuryokuIchiKbn0.TabIndex = 2
        Me.optMeishoShutsuryokuIchiKbn0.TabStop = True
        Me.optMeishoShutsuryokuIchiKbn0.Text = "なし"
        '
        'uclMeishoShutsuryokuIchiKbn
        '
        Me.uclMeishoShutsuryokuIchiKbn.Location = New System.Drawing.Point(32, 45)
        Me.uclMeishoShutsuryokuIchiKbn.Name = "uclMeishoShutsuryokuIchiKbn"
        Me.uclMeishoShutsuryokuIchiKbn.Size = New System.Drawing.Size(88, 20)
        Me.uclMeishoShutsuryokuIchiKbn.TabIndex = 1
        Me.uclMeishoShutsuryokuIchiKbn.TabStop = False
        Me.uclMeishoShutsuryokuIchiKbn.Text = "位置区分"
        '
        'lblMeishoShutsuryokuIchiKbn
        '
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblMeishoShutsuryokuIchiKbn.Appearance = Appearance21
        Me.lblMeishoShutsuryokuIchiKbn.JustifyFull = True
        Me.lblMeishoShutsuryokuIchiKbn.Location = New System.Drawing.Point(16, 24)
        Me.lblMeishoShutsuryokuIchiKbn.Name = "lblMeishoShutsuryokuIchiKbn"
        Me.lblMeishoShutsuryokuIchiKbn.Size = New System.Drawing.Size(232, 20)
        Me.lblMeishoShutsuryokuIchiKbn.TabIndex = 4
        Me.lblMeishoShutsuryokuIchiKbn.Text = "名称のインデントを選択します。"
        '
        'gpbHaichiKbn
        '
        Me.gpbHaichiKbn.Controls.Add(Me.optHaichiKbn2)
        Me.gpbHaichiKbn.Controls.Add(Me.optHaichiKbn1)
        Me.gpbHaichiKbn.Controls.Add(Me.optHaichiKbn0)
        Me.gpbHaichiKbn.Controls.Add(Me.uclHaichiKbn)
        Me.gpbHaichiKbn.Controls.Add(Me.lblHaichiKbn)
        Appearance22.ForeColor = System.Drawing.Color.Blue
        Me.gpbHaichiKbn.HeaderAppearance = Appearance22
        Me.gpbHaichiKbn.Location = New System.Drawing.Point(16, 111)
        Me.gpbHaichiKbn.Name = "gpbHaichiKbn"
        Me.gpbHaichiKbn.Size = New System.Drawing.Size(424, 72)
        Me.gpbHaichiKbn.TabIndex = 2
        Me.gpbHaichiKbn.Text = "配置区分"
        '
        'optHaichiKbn2
        '
        Me.optHaichiKbn2.Location = New System.Drawing.Point(254, 45)
        Me.optHaichiKbn2.Name = "optHaichiKbn2"
        Me.optHaichiKbn2.Size = New System.Drawing.Size(56, 20)
        Me.optHaichiKbn2.TabIndex = 5
        Me.optHaichiKbn2.Text = "中央"
        '
        'optHaichiKbn1
        '
        Me.optHaichiKbn1.Location = New System.Drawing.Point(191, 45)
        Me.optHaichiKbn1.Name = "optHaichiKbn1"
        Me.optHaichiKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optHaichiKbn1.TabIndex = 3
        Me.optHaichiKbn1.Text = "右"
        '
        'optHaichiKbn0
        '
        Me.optHaichiKbn0.Checked = True
        Me.optHaichiKbn0.Location = New System.Drawing.Point(128, 45)
        Me.optHaichiKbn0.Name = "optHaichiKbn0"
        Me.optHaichiKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optHaichiKbn0.TabIndex = 2
        Me.optHaichiKbn0.TabStop = True
        Me.optHaichiKbn0.Text = "左"
        '
        'uclHaichiKbn
        '
        Me.uclHaichiKbn.Location = New System.Drawing.Point(32, 45)
        Me.uclHaichiKbn.Name = "uclHaichiKbn"
        Me.uclHaichiKbn.Size = New System.Drawing.Size(88, 20)
        Me.uclHaichiKbn.TabIndex = 1
        Me.uclHaichiKbn.TabStop = False
        Me.uclHaichiKbn.Text = "配置区分"
        '
        'lblHaichiKbn
        '
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblHaichiKbn.Appearance = Appearance23
        Me.lblHaichiKbn.JustifyFull = True
        Me.lblHaichiKbn.Location = New System.Drawing.Point(16, 24)
        Me.lblHaichiKbn.Name = "lblHaichiKbn"
        Me.lblHaichiKbn.Size = New System.Drawing.Size(232, 20)
        Me.lblHaichiKbn.TabIndex = 4
        Me.lblHaichiKbn.Text = "名称の配置について選択します。"
        '
        'gpbKingakuOutputKbn
        '
        Me.gpbKingakuOutputKbn.Controls.Add(Me.optKingakuOutputKbn1)
        Me.gpbKingakuOutputKbn.Controls.Add(Me.optKingakuOutputKbn0)
        Me.gpbKingakuOutputKbn.Controls.Add(Me.uclKingakuOutputKbn)
        Me.gpbKingakuOutputKbn.Controls.Add(Me.lblKingakuOutputKbn)
        Appearance24.ForeColor = System.Drawing.Color.Blue
        Me.gpbKingakuOutputKbn.HeaderAppearance = Appearance24
        Me.gpbKingakuOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.gpbKingakuOutputKbn.Name = "gpbKingakuOutputKbn"
        Me.gpbKingakuOutputKbn.Size = New System.Drawing.Size(424, 72)
        Me.gpbKingakuOutputKbn.TabIndex = 1
        Me.gpbKingakuOutputKbn.Text = "金額出力区分"
        '
        'optKingakuOutputKbn1
        '
        Me.optKingakuOutputKbn1.Checked = True
        Me.optKingakuOutputKbn1.Location = New System.Drawing.Point(256, 45)
        Me.optKingakuOutputKbn1.Name = "optKingakuOutputKbn1"
        Me.optKingakuOutputKbn1.Size = New System.Drawing.Size(92, 20)
        Me.optKingakuOutputKbn1.TabIndex = 3
        Me.optKingakuOutputKbn1.TabStop = True
        Me.optKingakuOutputKbn1.Text = "出力する"
        '
        'optKingakuOutputKbn0
        '
        Me.optKingakuOutputKbn0.Location = New System.Drawing.Point(156, 45)
        Me.optKingakuOutputKbn0.Name = "optKingakuOutputKbn0"
        Me.optKingakuOutputKbn0.Size = New System.Drawing.Size(92, 20)
        Me.optKingakuOutputKbn0.TabIndex = 2
        Me.optKingakuOutputKbn0.Text = "出力しない"
        '
        'uclKingakuOutputKbn
        '
        Me.uclKingakuOutputKbn.Location = New System.Drawing.Point(32, 45)
        Me.uclKingakuOutputKbn.Name = "uclKingakuOutputKbn"
        Me.uclKingakuOutputKbn.Size = New System.Drawing.Size(116, 20)
        Me.uclKingakuOutputKbn.TabIndex = 1
        Me.uclKingakuOutputKbn.TabStop = False
        Me.uclKingakuOutputKbn.Text = "金額出力区分"
        '
        'lblKingakuOutputKbn
        '
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblKingakuOutputKbn.Appearance = Appearance25
        Me.lblKingakuOutputKbn.JustifyFull = True
        Me.lblKingakuOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.lblKingakuOutputKbn.Name = "lblKingakuOutputKbn"
        Me.lblKingakuOutputKbn.Size = New System.Drawing.Size(304, 20)
        Me.lblKingakuOutputKbn.TabIndex = 4
        Me.lblKingakuOutputKbn.Text = "見出し項目は「出力しない」を選択します。"
        '
        'txtKamokuCode
        '
        Me.txtKamokuCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKamokuCode.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamokuCode.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKamokuCode.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "-", "", "", "")
        Me.txtKamokuCode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKamokuCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamokuCode.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "-", "", "", "")
        Me.txtKamokuCode.Location = New System.Drawing.Point(56, 48)
        Me.txtKamokuCode.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtKamokuCode.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtKamokuCode.Name = "txtKamokuCode"
        Me.txtKamokuCode.ReadOnly = True
        Me.txtKamokuCode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKamokuCode.Size = New System.Drawing.Size(28, 20)
        Me.txtKamokuCode.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKamokuCode.TabIndex = 2
        Me.txtKamokuCode.TabStop = False
        Me.txtKamokuCode.Value = Nothing
        '
        'txtKamokuName
        '
        Me.txtKamokuName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKamokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKamokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtKamokuName.Location = New System.Drawing.Point(86, 48)
        Me.txtKamokuName.MaxLength = 30
        Me.txtKamokuName.Name = "txtKamokuName"
        Me.txtKamokuName.ReadOnly = True
        Me.txtKamokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKamokuName.Size = New System.Drawing.Size(248, 20)
        Me.txtKamokuName.TabIndex = 3
        Me.txtKamokuName.TabStop = False
        '
        'frmZaiSpShosaiSettei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.txtKamokuName)
        Me.Controls.Add(Me.txtKamokuCode)
        Me.Controls.Add(Me.gpbKessanHokokushoSettei)
        Me.Controls.Add(Me.gpbKasenKbn)
        Me.Controls.Add(Me.gpbKingakuKakkoKbn)
        Me.Controls.Add(Me.gpbNameKakkoKbn)
        Me.Controls.Add(Me.gpbCodeOutputKbn)
        Me.Controls.Add(Me.gpbZeroOutputKbn)
        Me.Controls.Add(Me.gpbHasseiHyogenKbn)
        Me.Controls.Add(Me.gpbSeiFuKbn)
        Me.Controls.Add(Me.uclKamokuNumber)
        Me.Controls.Add(Me.gpbNameKbn)
        Me.Name = "frmZaiSpShosaiSettei"
        Me.Text = "詳細設定"
        Me.Controls.SetChildIndex(Me.gpbNameKbn, 0)
        Me.Controls.SetChildIndex(Me.uclKamokuNumber, 0)
        Me.Controls.SetChildIndex(Me.gpbSeiFuKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbHasseiHyogenKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbZeroOutputKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbCodeOutputKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbNameKakkoKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbKingakuKakkoKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbKasenKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbKessanHokokushoSettei, 0)
        Me.Controls.SetChildIndex(Me.txtKamokuCode, 0)
        Me.Controls.SetChildIndex(Me.txtKamokuName, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.gpbNameKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNameKbn.ResumeLayout(False)
        Me.pnlNameKbn.ResumeLayout(False)
        Me.pnlNameKbn1.ResumeLayout(False)
        CType(Me.txtShiteiHyojiNameM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiHyojiNameP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiHyojiNameH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNameKbn0.ResumeLayout(False)
        CType(Me.txtShiteiNameM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiNameP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbSeiFuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSeiFuKbn.ResumeLayout(False)
        CType(Me.gpbHasseiHyogenKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHasseiHyogenKbn.ResumeLayout(False)
        CType(Me.gpbZeroOutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbZeroOutputKbn.ResumeLayout(False)
        CType(Me.gpbCodeOutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbCodeOutputKbn.ResumeLayout(False)
        CType(Me.gpbNameKakkoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNameKakkoKbn.ResumeLayout(False)
        CType(Me.gpbKingakuKakkoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKingakuKakkoKbn.ResumeLayout(False)
        CType(Me.gpbKasenKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKasenKbn.ResumeLayout(False)
        CType(Me.gpbKessanHokokushoSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanHokokushoSettei.ResumeLayout(False)
        CType(Me.gpbMeishoShutsuryokuIchiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMeishoShutsuryokuIchiKbn.ResumeLayout(False)
        CType(Me.gpbHaichiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHaichiKbn.ResumeLayout(False)
        CType(Me.gpbKingakuOutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKingakuOutputKbn.ResumeLayout(False)
        CType(Me.txtKamokuCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

End Sub

End Class
