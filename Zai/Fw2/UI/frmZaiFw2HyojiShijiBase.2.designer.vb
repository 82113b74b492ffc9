Partial Public Class frmZaiFw2HyojiShijiBase
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFw2HyojiShijiBase))
        Appearance12 = New Infragistics.Win.Appearance()
        Appearance14 = New Infragistics.Win.Appearance()
        Appearance15 = New Infragistics.Win.Appearance()
        Appearance16 = New Infragistics.Win.Appearance()
        Appearance17 = New Infragistics.Win.Appearance()
        Appearance18 = New Infragistics.Win.Appearance()
        Appearance19 = New Infragistics.Win.Appearance()
        Appearance20 = New Infragistics.Win.Appearance()
        Appearance11 = New Infragistics.Win.Appearance()
        Appearance3 = New Infragistics.Win.Appearance()
        Appearance4 = New Infragistics.Win.Appearance()
        Appearance5 = New Infragistics.Win.Appearance()
        Appearance6 = New Infragistics.Win.Appearance()
        Appearance7 = New Infragistics.Win.Appearance()
        Appearance8 = New Infragistics.Win.Appearance()
        Appearance9 = New Infragistics.Win.Appearance()
        Appearance10 = New Infragistics.Win.Appearance()
        Appearance13 = New Infragistics.Win.Appearance()
        Me.pnlBaseUserArea = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlBaseInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.gpbTokurei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.cmbTokurei = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.uclTokurei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbShiborikomi2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.cmbSeikyuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSeikyuKbnComboEditor()
        Me.uclZeiritsuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZeiRitsuKbnComboEditor()
        Me.txtDenpyoNumberFrom = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.uclKazeiKbnFrom = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKazeiKbnTextEditor()
        Me.lblBumonCodeFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclBumonCodeFrom = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.cboInputMatchKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.cboSeikyuKariKashiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.cboKazeiKariKashiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.cboZeiritsuKariKashiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.cboInputKariKashiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.cboBumonKariKashiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.txtTekiyo3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtTekiyo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtTekiyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclZeikomiSanmanKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclSeikyuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclZeiritsu = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclInputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclTekiyo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKingaku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclDenpyoNumber = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboZeiritsuMatchKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.cboKazeiMatchKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.cboSeikyuMatchKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.uclBumonCodeTo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.lblKazeiKbnFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclKazeiKbnTo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKazeiKbnTextEditor()
        Me.lblDenpyoNumberFrom = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDenpyoNumberFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtDenpyoNumberTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblDenpyoNumberTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKingakuFrom = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKingakuFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKingakuTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKingakuFrom = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingakuTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optInputKbnNull = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optInputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optInputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optInputKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlZeikomiSanmanKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optSearchZeikomiKbn4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchZeikomiKbn3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchZeikomiKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchZeikomiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchZeikomiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlTekiyoRonriKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optTekiyoRonriKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTekiyoRonriKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.picTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        Me.gpbShiborikomi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlKessanShiwakeKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKessanShiwakeKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKessanShiwakeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKessanShiwakeKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKariKamokuHojoFrom = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.txtFromDenpyoMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.uclKessanShiwakeKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKashiKamokuHojo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKariKamokuHojo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclDenpyoDate = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblKiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromDenpyoMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromDenpyoDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFromDenpyoDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblFromToDenpyoDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblToDenpyoMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtToDenpyoMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtToDenpyoDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblToDenpyoDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKariKamokuHojoFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclKariKamokuHojoTo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.uclKashiKamokuHojoFrom = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.lblKashiKamokuHojoFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclKashiKamokuHojoTo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.pnlKariRonriKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKariRonriKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKariRonriKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbShiborikomi3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.uclKakuninMark = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKakuninMarkComboEditor()
        Me.pnlNaibuTorihikiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optNaibuTorihikiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNaibuTorihikiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNaibuTorihikiKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclNaibuTorihikiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclFusen = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKakunin = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclNarrowFusen = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwNarrowClipNote()
        Me.pnlDeleteKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optDeleteKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optDeleteKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optDeleteKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclDeleteKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlBaseInput.SuspendLayout()
        CType(Me.gpbTokurei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTokurei.SuspendLayout()
        CType(Me.cmbTokurei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbShiborikomi2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiborikomi2.SuspendLayout()
        CType(Me.txtDenpyoNumberFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboInputMatchKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSeikyuKariKashiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKazeiKariKashiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboZeiritsuKariKashiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboInputKariKashiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBumonKariKashiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTekiyo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTekiyo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTekiyo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboZeiritsuMatchKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKazeiMatchKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSeikyuMatchKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDenpyoNumberTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingakuFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingakuTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInputKbn.SuspendLayout()
        Me.pnlZeikomiSanmanKbn.SuspendLayout()
        Me.pnlTekiyoRonriKbn.SuspendLayout()
        CType(Me.gpbShiborikomi1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiborikomi1.SuspendLayout()
        Me.pnlKessanShiwakeKbn.SuspendLayout()
        CType(Me.txtFromDenpyoMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromDenpyoDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToDenpyoMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToDenpyoDay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKariRonriKbn.SuspendLayout()
        CType(Me.gpbShiborikomi3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiborikomi3.SuspendLayout()
        Me.pnlNaibuTorihikiKbn.SuspendLayout()
        Me.pnlDeleteKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'ヘッダメニュー
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'pnlBaseUserArea
        '
        Me.pnlBaseUserArea.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlBaseUserArea.Location = New System.Drawing.Point(0, 36)
        Me.pnlBaseUserArea.Name = "pnlBaseUserArea"
        Me.pnlBaseUserArea.Size = New System.Drawing.Size(1016, 36)
        Me.pnlBaseUserArea.TabIndex = 75
        '
        'pnlBaseInput
        '
        Me.pnlBaseInput.Controls.Add(Me.gpbTokurei)
        Me.pnlBaseInput.Controls.Add(Me.gpbShiborikomi2)
        Me.pnlBaseInput.Controls.Add(Me.gpbShiborikomi1)
        Me.pnlBaseInput.Controls.Add(Me.gpbShiborikomi3)
        Me.pnlBaseInput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBaseInput.Location = New System.Drawing.Point(0, 72)
        Me.pnlBaseInput.Name = "pnlBaseInput"
        Me.pnlBaseInput.Size = New System.Drawing.Size(1016, 489)
        Me.pnlBaseInput.TabIndex = 76
        '
        'gpbTokurei
        '
        Me.gpbTokurei.Controls.Add(Me.cmbTokurei)
        Me.gpbTokurei.Controls.Add(Me.uclTokurei)
        Me.gpbTokurei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbTokurei.HeaderAppearance = Appearance1
        Me.gpbTokurei.Location = New System.Drawing.Point(640, 352)
        Me.gpbTokurei.Name = "gpbTokurei"
        Me.gpbTokurei.Size = New System.Drawing.Size(362, 46)
        Me.gpbTokurei.TabIndex = 80
        Me.gpbTokurei.Text = "絞込み項目５"
        '
        'cmbTokurei
        '
        Me.cmbTokurei.ControlEffect = GrapeCity.Win.Input.ControlEffect.Default
        Me.cmbTokurei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTokurei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTokurei.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbTokurei.Location = New System.Drawing.Point(166, 19)
        Me.cmbTokurei.MaxDropDownItems = 16
        Me.cmbTokurei.Name = "cmbTokurei"
        Me.cmbTokurei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cmbTokurei.Size = New System.Drawing.Size(190, 20)
        Me.cmbTokurei.TabIndex = 24
        Me.cmbTokurei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.cmbTokurei.Value = ""
        '
        'uclTokurei
        '
        Me.uclTokurei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTokurei.Location = New System.Drawing.Point(16, 19)
        Me.uclTokurei.Name = "uclTokurei"
        Me.uclTokurei.Size = New System.Drawing.Size(144, 20)
        Me.uclTokurei.TabIndex = 0
        Me.uclTokurei.TabStop = False
        Me.uclTokurei.Text = "帳簿のみ保存の特例"
        '
        'gpbShiborikomi2
        '
        Me.gpbShiborikomi2.Controls.Add(Me.cmbSeikyuKbn)
        Me.gpbShiborikomi2.Controls.Add(Me.uclZeiritsuKbn)
        Me.gpbShiborikomi2.Controls.Add(Me.txtDenpyoNumberFrom)
        Me.gpbShiborikomi2.Controls.Add(Me.uclKazeiKbnFrom)
        Me.gpbShiborikomi2.Controls.Add(Me.lblBumonCodeFromTo)
        Me.gpbShiborikomi2.Controls.Add(Me.uclBumonCodeFrom)
        Me.gpbShiborikomi2.Controls.Add(Me.cboInputMatchKbn)
        Me.gpbShiborikomi2.Controls.Add(Me.cboSeikyuKariKashiKbn)
        Me.gpbShiborikomi2.Controls.Add(Me.cboKazeiKariKashiKbn)
        Me.gpbShiborikomi2.Controls.Add(Me.cboZeiritsuKariKashiKbn)
        Me.gpbShiborikomi2.Controls.Add(Me.cboInputKariKashiKbn)
        Me.gpbShiborikomi2.Controls.Add(Me.cboBumonKariKashiKbn)
        Me.gpbShiborikomi2.Controls.Add(Me.txtTekiyo3)
        Me.gpbShiborikomi2.Controls.Add(Me.txtTekiyo2)
        Me.gpbShiborikomi2.Controls.Add(Me.txtTekiyo1)
        Me.gpbShiborikomi2.Controls.Add(Me.uclZeikomiSanmanKbn)
        Me.gpbShiborikomi2.Controls.Add(Me.uclSeikyuKbn)
        Me.gpbShiborikomi2.Controls.Add(Me.uclKazeiKbn)
        Me.gpbShiborikomi2.Controls.Add(Me.uclZeiritsu)
        Me.gpbShiborikomi2.Controls.Add(Me.uclInputKbn)
        Me.gpbShiborikomi2.Controls.Add(Me.uclBumonCode)
        Me.gpbShiborikomi2.Controls.Add(Me.uclTekiyo)
        Me.gpbShiborikomi2.Controls.Add(Me.uclKingaku)
        Me.gpbShiborikomi2.Controls.Add(Me.uclDenpyoNumber)
        Me.gpbShiborikomi2.Controls.Add(Me.cboZeiritsuMatchKbn)
        Me.gpbShiborikomi2.Controls.Add(Me.cboKazeiMatchKbn)
        Me.gpbShiborikomi2.Controls.Add(Me.cboSeikyuMatchKbn)
        Me.gpbShiborikomi2.Controls.Add(Me.uclBumonCodeTo)
        Me.gpbShiborikomi2.Controls.Add(Me.lblKazeiKbnFromTo)
        Me.gpbShiborikomi2.Controls.Add(Me.uclKazeiKbnTo)
        Me.gpbShiborikomi2.Controls.Add(Me.lblDenpyoNumberFrom)
        Me.gpbShiborikomi2.Controls.Add(Me.lblDenpyoNumberFromTo)
        Me.gpbShiborikomi2.Controls.Add(Me.txtDenpyoNumberTo)
        Me.gpbShiborikomi2.Controls.Add(Me.lblDenpyoNumberTo)
        Me.gpbShiborikomi2.Controls.Add(Me.txtKingakuFrom)
        Me.gpbShiborikomi2.Controls.Add(Me.lblKingakuFromTo)
        Me.gpbShiborikomi2.Controls.Add(Me.txtKingakuTo)
        Me.gpbShiborikomi2.Controls.Add(Me.lblKingakuFrom)
        Me.gpbShiborikomi2.Controls.Add(Me.lblKingakuTo)
        Me.gpbShiborikomi2.Controls.Add(Me.pnlInputKbn)
        Me.gpbShiborikomi2.Controls.Add(Me.pnlZeikomiSanmanKbn)
        Me.gpbShiborikomi2.Controls.Add(Me.pnlTekiyoRonriKbn)
        Me.gpbShiborikomi2.Controls.Add(Me.picTekiyo)
        Me.gpbShiborikomi2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbShiborikomi2.HeaderAppearance = Appearance2
        Me.gpbShiborikomi2.Location = New System.Drawing.Point(16, 162)
        Me.gpbShiborikomi2.Name = "gpbShiborikomi2"
        Me.gpbShiborikomi2.Size = New System.Drawing.Size(616, 313)
        Me.gpbShiborikomi2.TabIndex = 76
        Me.gpbShiborikomi2.Text = "絞込み項目２"
        '
        'cmbSeikyuKbn
        '
        Me.cmbSeikyuKbn.IsMaster = True
        Me.cmbSeikyuKbn.Location = New System.Drawing.Point(304, 238)
        Me.cmbSeikyuKbn.Modified = False
        Me.cmbSeikyuKbn.Name = "cmbSeikyuKbn"
        Me.cmbSeikyuKbn.SelectedItem = Nothing
        Me.cmbSeikyuKbn.SelectedText = Nothing
        Me.cmbSeikyuKbn.Size = New System.Drawing.Size(83, 20)
        Me.cmbSeikyuKbn.TabIndex = 38
        Me.cmbSeikyuKbn.TargetDate = New Date(0L)
        '
        'uclZeiritsuKbn
        '
        Me.uclZeiritsuKbn.ForcedUseZeiritsuKbn = CType(resources.GetObject("uclZeiritsuKbn.ForcedUseZeiritsuKbn"), System.Collections.Generic.List(Of String))
        Me.uclZeiritsuKbn.Location = New System.Drawing.Point(304, 190)
        Me.uclZeiritsuKbn.Modified = False
        Me.uclZeiritsuKbn.Name = "uclZeiritsuKbn"
        Me.uclZeiritsuKbn.SelectedItem = Nothing
        Me.uclZeiritsuKbn.Size = New System.Drawing.Size(105, 20)
        Me.uclZeiritsuKbn.TabIndex = 41
        Me.uclZeiritsuKbn.ValidDate = New Date(0L)
        '
        'txtDenpyoNumberFrom
        '
        Me.txtDenpyoNumberFrom.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoNumberFrom.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtDenpyoNumberFrom.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtDenpyoNumberFrom.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoNumberFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDenpyoNumberFrom.Format = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtDenpyoNumberFrom.Location = New System.Drawing.Point(128, 22)
        Me.txtDenpyoNumberFrom.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtDenpyoNumberFrom.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoNumberFrom.Name = "txtDenpyoNumberFrom"
        Me.txtDenpyoNumberFrom.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDenpyoNumberFrom.Size = New System.Drawing.Size(56, 20)
        Me.txtDenpyoNumberFrom.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoNumberFrom.TabIndex = 1
        Me.txtDenpyoNumberFrom.Value = Nothing
        '
        'uclKazeiKbnFrom
        '
        Me.uclKazeiKbnFrom.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uclKazeiKbnFrom.GuideData = Nothing
        Me.uclKazeiKbnFrom.GuideType = "0"
        Me.uclKazeiKbnFrom.KazeiType = "0"
        Me.uclKazeiKbnFrom.Location = New System.Drawing.Point(304, 214)
        Me.uclKazeiKbnFrom.Modified = False
        Me.uclKazeiKbnFrom.Name = "uclKazeiKbnFrom"
        Me.uclKazeiKbnFrom.Size = New System.Drawing.Size(24, 20)
        Me.uclKazeiKbnFrom.TabIndex = 32
        Me.uclKazeiKbnFrom.Value = Nothing
        '
        'lblBumonCodeFromTo
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblBumonCodeFromTo.Appearance = Appearance12
        Me.lblBumonCodeFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblBumonCodeFromTo.Location = New System.Drawing.Point(280, 142)
        Me.lblBumonCodeFromTo.Name = "lblBumonCodeFromTo"
        Me.lblBumonCodeFromTo.Size = New System.Drawing.Size(24, 20)
        Me.lblBumonCodeFromTo.TabIndex = 19
        Me.lblBumonCodeFromTo.Text = "～"
        '
        'uclBumonCodeFrom
        '
        Me.uclBumonCodeFrom.BumonLevel = 0
        Me.uclBumonCodeFrom.GuideData = Nothing
        Me.uclBumonCodeFrom.IsHasseiBumon = False
        Me.uclBumonCodeFrom.IsKyotsuhiBumon = False
        Me.uclBumonCodeFrom.IsNinniShukeisaki = False
        Me.uclBumonCodeFrom.Location = New System.Drawing.Point(240, 142)
        Me.uclBumonCodeFrom.MessageID = "Zai_Err_BumonProjectCode"
        Me.uclBumonCodeFrom.Modified = False
        Me.uclBumonCodeFrom.Name = "uclBumonCodeFrom"
        Me.uclBumonCodeFrom.Size = New System.Drawing.Size(40, 20)
        Me.uclBumonCodeFrom.TabIndex = 18
        '
        'cboInputMatchKbn
        '
        Me.cboInputMatchKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Default
        Me.cboInputMatchKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboInputMatchKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboInputMatchKbn.Location = New System.Drawing.Point(240, 166)
        Me.cboInputMatchKbn.Name = "cboInputMatchKbn"
        Me.cboInputMatchKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboInputMatchKbn.Size = New System.Drawing.Size(56, 20)
        Me.cboInputMatchKbn.TabIndex = 23
        Me.cboInputMatchKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.cboInputMatchKbn.Value = ""
        '
        'cboSeikyuKariKashiKbn
        '
        Me.cboSeikyuKariKashiKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Default
        Me.cboSeikyuKariKashiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSeikyuKariKashiKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboSeikyuKariKashiKbn.Location = New System.Drawing.Point(128, 238)
        Me.cboSeikyuKariKashiKbn.Name = "cboSeikyuKariKashiKbn"
        Me.cboSeikyuKariKashiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboSeikyuKariKashiKbn.Size = New System.Drawing.Size(104, 20)
        Me.cboSeikyuKariKashiKbn.TabIndex = 36
        Me.cboSeikyuKariKashiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.cboSeikyuKariKashiKbn.Value = ""
        '
        'cboKazeiKariKashiKbn
        '
        Me.cboKazeiKariKashiKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Default
        Me.cboKazeiKariKashiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKazeiKariKashiKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKazeiKariKashiKbn.Location = New System.Drawing.Point(128, 214)
        Me.cboKazeiKariKashiKbn.Name = "cboKazeiKariKashiKbn"
        Me.cboKazeiKariKashiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboKazeiKariKashiKbn.Size = New System.Drawing.Size(104, 20)
        Me.cboKazeiKariKashiKbn.TabIndex = 30
        Me.cboKazeiKariKashiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.cboKazeiKariKashiKbn.Value = ""
        '
        'cboZeiritsuKariKashiKbn
        '
        Me.cboZeiritsuKariKashiKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Default
        Me.cboZeiritsuKariKashiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZeiritsuKariKashiKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboZeiritsuKariKashiKbn.Location = New System.Drawing.Point(128, 190)
        Me.cboZeiritsuKariKashiKbn.Name = "cboZeiritsuKariKashiKbn"
        Me.cboZeiritsuKariKashiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboZeiritsuKariKashiKbn.Size = New System.Drawing.Size(104, 20)
        Me.cboZeiritsuKariKashiKbn.TabIndex = 26
        Me.cboZeiritsuKariKashiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.cboZeiritsuKariKashiKbn.Value = ""
        '
        'cboInputKariKashiKbn
        '
        Me.cboInputKariKashiKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Default
        Me.cboInputKariKashiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboInputKariKashiKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboInputKariKashiKbn.Location = New System.Drawing.Point(128, 166)
        Me.cboInputKariKashiKbn.Name = "cboInputKariKashiKbn"
        Me.cboInputKariKashiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboInputKariKashiKbn.Size = New System.Drawing.Size(104, 20)
        Me.cboInputKariKashiKbn.TabIndex = 22
        Me.cboInputKariKashiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.cboInputKariKashiKbn.Value = ""
        '
        'cboBumonKariKashiKbn
        '
        Me.cboBumonKariKashiKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Default
        Me.cboBumonKariKashiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBumonKariKashiKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboBumonKariKashiKbn.Location = New System.Drawing.Point(128, 142)
        Me.cboBumonKariKashiKbn.Name = "cboBumonKariKashiKbn"
        Me.cboBumonKariKashiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboBumonKariKashiKbn.Size = New System.Drawing.Size(104, 20)
        Me.cboBumonKariKashiKbn.TabIndex = 17
        Me.cboBumonKariKashiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.cboBumonKariKashiKbn.Value = ""
        '
        'txtTekiyo3
        '
        Me.txtTekiyo3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtTekiyo3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTekiyo3.Location = New System.Drawing.Point(128, 118)
        Me.txtTekiyo3.MaxLength = 36
        Me.txtTekiyo3.Name = "txtTekiyo3"
        Me.txtTekiyo3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTekiyo3.Size = New System.Drawing.Size(294, 20)
        Me.txtTekiyo3.TabIndex = 15
        '
        'txtTekiyo2
        '
        Me.txtTekiyo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtTekiyo2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTekiyo2.Location = New System.Drawing.Point(128, 94)
        Me.txtTekiyo2.MaxLength = 36
        Me.txtTekiyo2.Name = "txtTekiyo2"
        Me.txtTekiyo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTekiyo2.Size = New System.Drawing.Size(294, 20)
        Me.txtTekiyo2.TabIndex = 14
        '
        'txtTekiyo1
        '
        Me.txtTekiyo1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtTekiyo1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTekiyo1.Location = New System.Drawing.Point(128, 70)
        Me.txtTekiyo1.MaxLength = 36
        Me.txtTekiyo1.Name = "txtTekiyo1"
        Me.txtTekiyo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTekiyo1.Size = New System.Drawing.Size(294, 20)
        Me.txtTekiyo1.TabIndex = 13
        '
        'uclZeikomiSanmanKbn
        '
        Me.uclZeikomiSanmanKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclZeikomiSanmanKbn.Location = New System.Drawing.Point(16, 262)
        Me.uclZeikomiSanmanKbn.Name = "uclZeikomiSanmanKbn"
        Me.uclZeikomiSanmanKbn.Size = New System.Drawing.Size(208, 20)
        Me.uclZeikomiSanmanKbn.TabIndex = 39
        Me.uclZeikomiSanmanKbn.TabStop = False
        Me.uclZeikomiSanmanKbn.Text = "税込み金額の伝票検索"
        '
        'uclSeikyuKbn
        '
        Me.uclSeikyuKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSeikyuKbn.Location = New System.Drawing.Point(16, 238)
        Me.uclSeikyuKbn.Name = "uclSeikyuKbn"
        Me.uclSeikyuKbn.Size = New System.Drawing.Size(104, 20)
        Me.uclSeikyuKbn.TabIndex = 35
        Me.uclSeikyuKbn.TabStop = False
        Me.uclSeikyuKbn.Text = "請求区分"
        '
        'uclKazeiKbn
        '
        Me.uclKazeiKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKazeiKbn.Location = New System.Drawing.Point(16, 214)
        Me.uclKazeiKbn.Name = "uclKazeiKbn"
        Me.uclKazeiKbn.Size = New System.Drawing.Size(104, 20)
        Me.uclKazeiKbn.TabIndex = 29
        Me.uclKazeiKbn.TabStop = False
        Me.uclKazeiKbn.Text = "課税区分"
        '
        'uclZeiritsu
        '
        Me.uclZeiritsu.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclZeiritsu.Location = New System.Drawing.Point(16, 190)
        Me.uclZeiritsu.Name = "uclZeiritsu"
        Me.uclZeiritsu.Size = New System.Drawing.Size(104, 20)
        Me.uclZeiritsu.TabIndex = 25
        Me.uclZeiritsu.TabStop = False
        Me.uclZeiritsu.Text = "税率区分"
        '
        'uclInputKbn
        '
        Me.uclInputKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclInputKbn.Location = New System.Drawing.Point(16, 166)
        Me.uclInputKbn.Name = "uclInputKbn"
        Me.uclInputKbn.Size = New System.Drawing.Size(104, 20)
        Me.uclInputKbn.TabIndex = 21
        Me.uclInputKbn.TabStop = False
        Me.uclInputKbn.Text = "入力区分"
        '
        'uclBumonCode
        '
        Me.uclBumonCode.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBumonCode.Location = New System.Drawing.Point(16, 142)
        Me.uclBumonCode.Name = "uclBumonCode"
        Me.uclBumonCode.Size = New System.Drawing.Size(104, 20)
        Me.uclBumonCode.TabIndex = 16
        Me.uclBumonCode.TabStop = False
        Me.uclBumonCode.Text = "部門"
        '
        'uclTekiyo
        '
        Me.uclTekiyo.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyo.Location = New System.Drawing.Point(16, 70)
        Me.uclTekiyo.Name = "uclTekiyo"
        Me.uclTekiyo.Size = New System.Drawing.Size(104, 20)
        Me.uclTekiyo.TabIndex = 12
        Me.uclTekiyo.TabStop = False
        Me.uclTekiyo.Text = "摘要"
        '
        'uclKingaku
        '
        Me.uclKingaku.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKingaku.Location = New System.Drawing.Point(16, 46)
        Me.uclKingaku.Name = "uclKingaku"
        Me.uclKingaku.Size = New System.Drawing.Size(104, 20)
        Me.uclKingaku.TabIndex = 6
        Me.uclKingaku.TabStop = False
        Me.uclKingaku.Text = "金額"
        '
        'uclDenpyoNumber
        '
        Me.uclDenpyoNumber.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclDenpyoNumber.Location = New System.Drawing.Point(16, 22)
        Me.uclDenpyoNumber.Name = "uclDenpyoNumber"
        Me.uclDenpyoNumber.Size = New System.Drawing.Size(104, 20)
        Me.uclDenpyoNumber.TabIndex = 0
        Me.uclDenpyoNumber.TabStop = False
        Me.uclDenpyoNumber.Text = "伝票番号"
        '
        'cboZeiritsuMatchKbn
        '
        Me.cboZeiritsuMatchKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Default
        Me.cboZeiritsuMatchKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZeiritsuMatchKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboZeiritsuMatchKbn.Location = New System.Drawing.Point(240, 190)
        Me.cboZeiritsuMatchKbn.Name = "cboZeiritsuMatchKbn"
        Me.cboZeiritsuMatchKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboZeiritsuMatchKbn.Size = New System.Drawing.Size(56, 20)
        Me.cboZeiritsuMatchKbn.TabIndex = 27
        Me.cboZeiritsuMatchKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.cboZeiritsuMatchKbn.Value = ""
        '
        'cboKazeiMatchKbn
        '
        Me.cboKazeiMatchKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Default
        Me.cboKazeiMatchKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKazeiMatchKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKazeiMatchKbn.Location = New System.Drawing.Point(240, 214)
        Me.cboKazeiMatchKbn.Name = "cboKazeiMatchKbn"
        Me.cboKazeiMatchKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboKazeiMatchKbn.Size = New System.Drawing.Size(56, 20)
        Me.cboKazeiMatchKbn.TabIndex = 31
        Me.cboKazeiMatchKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.cboKazeiMatchKbn.Value = ""
        '
        'cboSeikyuMatchKbn
        '
        Me.cboSeikyuMatchKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Default
        Me.cboSeikyuMatchKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSeikyuMatchKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboSeikyuMatchKbn.Location = New System.Drawing.Point(240, 238)
        Me.cboSeikyuMatchKbn.Name = "cboSeikyuMatchKbn"
        Me.cboSeikyuMatchKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboSeikyuMatchKbn.Size = New System.Drawing.Size(56, 20)
        Me.cboSeikyuMatchKbn.TabIndex = 37
        Me.cboSeikyuMatchKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.cboSeikyuMatchKbn.Value = ""
        '
        'uclBumonCodeTo
        '
        Me.uclBumonCodeTo.BumonLevel = 0
        Me.uclBumonCodeTo.GuideData = Nothing
        Me.uclBumonCodeTo.IsHasseiBumon = False
        Me.uclBumonCodeTo.IsKyotsuhiBumon = False
        Me.uclBumonCodeTo.IsNinniShukeisaki = False
        Me.uclBumonCodeTo.Location = New System.Drawing.Point(304, 142)
        Me.uclBumonCodeTo.MessageID = "Zai_Err_BumonProjectCode"
        Me.uclBumonCodeTo.Modified = False
        Me.uclBumonCodeTo.Name = "uclBumonCodeTo"
        Me.uclBumonCodeTo.Size = New System.Drawing.Size(40, 20)
        Me.uclBumonCodeTo.TabIndex = 20
        '
        'lblKazeiKbnFromTo
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKazeiKbnFromTo.Appearance = Appearance14
        Me.lblKazeiKbnFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblKazeiKbnFromTo.Location = New System.Drawing.Point(328, 214)
        Me.lblKazeiKbnFromTo.Name = "lblKazeiKbnFromTo"
        Me.lblKazeiKbnFromTo.Size = New System.Drawing.Size(24, 20)
        Me.lblKazeiKbnFromTo.TabIndex = 33
        Me.lblKazeiKbnFromTo.Text = "～"
        '
        'uclKazeiKbnTo
        '
        Me.uclKazeiKbnTo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uclKazeiKbnTo.GuideData = Nothing
        Me.uclKazeiKbnTo.GuideType = "0"
        Me.uclKazeiKbnTo.KazeiType = "0"
        Me.uclKazeiKbnTo.Location = New System.Drawing.Point(352, 214)
        Me.uclKazeiKbnTo.Modified = False
        Me.uclKazeiKbnTo.Name = "uclKazeiKbnTo"
        Me.uclKazeiKbnTo.Size = New System.Drawing.Size(24, 20)
        Me.uclKazeiKbnTo.TabIndex = 34
        Me.uclKazeiKbnTo.Value = Nothing
        '
        'lblDenpyoNumberFrom
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblDenpyoNumberFrom.Appearance = Appearance15
        Me.lblDenpyoNumberFrom.Location = New System.Drawing.Point(184, 22)
        Me.lblDenpyoNumberFrom.Name = "lblDenpyoNumberFrom"
        Me.lblDenpyoNumberFrom.Size = New System.Drawing.Size(24, 20)
        Me.lblDenpyoNumberFrom.TabIndex = 2
        Me.lblDenpyoNumberFrom.Text = "番"
        '
        'lblDenpyoNumberFromTo
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblDenpyoNumberFromTo.Appearance = Appearance16
        Me.lblDenpyoNumberFromTo.Location = New System.Drawing.Point(208, 22)
        Me.lblDenpyoNumberFromTo.Name = "lblDenpyoNumberFromTo"
        Me.lblDenpyoNumberFromTo.Size = New System.Drawing.Size(24, 20)
        Me.lblDenpyoNumberFromTo.TabIndex = 3
        Me.lblDenpyoNumberFromTo.Text = "～"
        '
        'txtDenpyoNumberTo
        '
        Me.txtDenpyoNumberTo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoNumberTo.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtDenpyoNumberTo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtDenpyoNumberTo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoNumberTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDenpyoNumberTo.Format = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtDenpyoNumberTo.Location = New System.Drawing.Point(232, 22)
        Me.txtDenpyoNumberTo.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtDenpyoNumberTo.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoNumberTo.Name = "txtDenpyoNumberTo"
        Me.txtDenpyoNumberTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDenpyoNumberTo.Size = New System.Drawing.Size(56, 20)
        Me.txtDenpyoNumberTo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoNumberTo.TabIndex = 4
        Me.txtDenpyoNumberTo.Value = Nothing
        '
        'lblDenpyoNumberTo
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblDenpyoNumberTo.Appearance = Appearance17
        Me.lblDenpyoNumberTo.Location = New System.Drawing.Point(288, 22)
        Me.lblDenpyoNumberTo.Name = "lblDenpyoNumberTo"
        Me.lblDenpyoNumberTo.Size = New System.Drawing.Size(24, 20)
        Me.lblDenpyoNumberTo.TabIndex = 5
        Me.lblDenpyoNumberTo.Text = "番"
        '
        'txtKingakuFrom
        '
        Me.txtKingakuFrom.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingakuFrom.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingakuFrom.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingakuFrom.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingakuFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingakuFrom.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingakuFrom.Location = New System.Drawing.Point(128, 46)
        Me.txtKingakuFrom.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingakuFrom.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingakuFrom.Name = "txtKingakuFrom"
        Me.txtKingakuFrom.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingakuFrom.Size = New System.Drawing.Size(128, 20)
        Me.txtKingakuFrom.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingakuFrom.TabIndex = 7
        Me.txtKingakuFrom.Value = Nothing
        '
        'lblKingakuFromTo
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblKingakuFromTo.Appearance = Appearance18
        Me.lblKingakuFromTo.Location = New System.Drawing.Point(280, 46)
        Me.lblKingakuFromTo.Name = "lblKingakuFromTo"
        Me.lblKingakuFromTo.Size = New System.Drawing.Size(24, 20)
        Me.lblKingakuFromTo.TabIndex = 9
        Me.lblKingakuFromTo.Text = "～"
        '
        'txtKingakuTo
        '
        Me.txtKingakuTo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingakuTo.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingakuTo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingakuTo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingakuTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingakuTo.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingakuTo.Location = New System.Drawing.Point(304, 46)
        Me.txtKingakuTo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingakuTo.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingakuTo.Name = "txtKingakuTo"
        Me.txtKingakuTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingakuTo.Size = New System.Drawing.Size(128, 20)
        Me.txtKingakuTo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingakuTo.TabIndex = 10
        Me.txtKingakuTo.Value = Nothing
        '
        'lblKingakuFrom
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblKingakuFrom.Appearance = Appearance19
        Me.lblKingakuFrom.Location = New System.Drawing.Point(256, 46)
        Me.lblKingakuFrom.Name = "lblKingakuFrom"
        Me.lblKingakuFrom.Size = New System.Drawing.Size(24, 20)
        Me.lblKingakuFrom.TabIndex = 8
        Me.lblKingakuFrom.Text = "円"
        '
        'lblKingakuTo
        '
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblKingakuTo.Appearance = Appearance20
        Me.lblKingakuTo.Location = New System.Drawing.Point(432, 46)
        Me.lblKingakuTo.Name = "lblKingakuTo"
        Me.lblKingakuTo.Size = New System.Drawing.Size(24, 20)
        Me.lblKingakuTo.TabIndex = 11
        Me.lblKingakuTo.Text = "円"
        '
        'pnlInputKbn
        '
        Me.pnlInputKbn.Controls.Add(Me.optInputKbnNull)
        Me.pnlInputKbn.Controls.Add(Me.optInputKbn0)
        Me.pnlInputKbn.Controls.Add(Me.optInputKbn1)
        Me.pnlInputKbn.Controls.Add(Me.optInputKbn2)
        Me.pnlInputKbn.Location = New System.Drawing.Point(304, 166)
        Me.pnlInputKbn.Name = "pnlInputKbn"
        Me.pnlInputKbn.Size = New System.Drawing.Size(305, 20)
        Me.pnlInputKbn.TabIndex = 24
        '
        'optInputKbnNull
        '
        Me.optInputKbnNull.Checked = True
        Me.optInputKbnNull.Location = New System.Drawing.Point(0, 0)
        Me.optInputKbnNull.Name = "optInputKbnNull"
        Me.optInputKbnNull.Size = New System.Drawing.Size(80, 20)
        Me.optInputKbnNull.TabIndex = 0
        Me.optInputKbnNull.TabStop = True
        Me.optInputKbnNull.Text = "指定なし"
        '
        'optInputKbn0
        '
        Me.optInputKbn0.Location = New System.Drawing.Point(88, 0)
        Me.optInputKbn0.Name = "optInputKbn0"
        Me.optInputKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optInputKbn0.TabIndex = 1
        Me.optInputKbn0.Text = "税外"
        '
        'optInputKbn1
        '
        Me.optInputKbn1.Location = New System.Drawing.Point(152, 0)
        Me.optInputKbn1.Name = "optInputKbn1"
        Me.optInputKbn1.Size = New System.Drawing.Size(72, 20)
        Me.optInputKbn1.TabIndex = 2
        Me.optInputKbn1.Text = "税抜き"
        '
        'optInputKbn2
        '
        Me.optInputKbn2.Location = New System.Drawing.Point(232, 0)
        Me.optInputKbn2.Name = "optInputKbn2"
        Me.optInputKbn2.Size = New System.Drawing.Size(72, 20)
        Me.optInputKbn2.TabIndex = 3
        Me.optInputKbn2.Text = "税込み"
        '
        'pnlZeikomiSanmanKbn
        '
        Me.pnlZeikomiSanmanKbn.Controls.Add(Me.optSearchZeikomiKbn4)
        Me.pnlZeikomiSanmanKbn.Controls.Add(Me.optSearchZeikomiKbn3)
        Me.pnlZeikomiSanmanKbn.Controls.Add(Me.optSearchZeikomiKbn2)
        Me.pnlZeikomiSanmanKbn.Controls.Add(Me.optSearchZeikomiKbn0)
        Me.pnlZeikomiSanmanKbn.Controls.Add(Me.optSearchZeikomiKbn1)
        Me.pnlZeikomiSanmanKbn.Location = New System.Drawing.Point(232, 262)
        Me.pnlZeikomiSanmanKbn.Name = "pnlZeikomiSanmanKbn"
        Me.pnlZeikomiSanmanKbn.Size = New System.Drawing.Size(348, 46)
        Me.pnlZeikomiSanmanKbn.TabIndex = 40
        '
        'optSearchZeikomiKbn4
        '
        Me.optSearchZeikomiKbn4.Location = New System.Drawing.Point(183, 23)
        Me.optSearchZeikomiKbn4.Name = "optSearchZeikomiKbn4"
        Me.optSearchZeikomiKbn4.Size = New System.Drawing.Size(105, 20)
        Me.optSearchZeikomiKbn4.TabIndex = 4
        Me.optSearchZeikomiKbn4.Text = "３万円以上"
        '
        'optSearchZeikomiKbn3
        '
        Me.optSearchZeikomiKbn3.Location = New System.Drawing.Point(72, 23)
        Me.optSearchZeikomiKbn3.Name = "optSearchZeikomiKbn3"
        Me.optSearchZeikomiKbn3.Size = New System.Drawing.Size(105, 20)
        Me.optSearchZeikomiKbn3.TabIndex = 3
        Me.optSearchZeikomiKbn3.Text = "３万円未満"
        '
        'optSearchZeikomiKbn2
        '
        Me.optSearchZeikomiKbn2.Location = New System.Drawing.Point(183, 0)
        Me.optSearchZeikomiKbn2.Name = "optSearchZeikomiKbn2"
        Me.optSearchZeikomiKbn2.Size = New System.Drawing.Size(105, 20)
        Me.optSearchZeikomiKbn2.TabIndex = 2
        Me.optSearchZeikomiKbn2.Text = "１万円以上"
        '
        'optSearchZeikomiKbn0
        '
        Me.optSearchZeikomiKbn0.Checked = True
        Me.optSearchZeikomiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optSearchZeikomiKbn0.Name = "optSearchZeikomiKbn0"
        Me.optSearchZeikomiKbn0.Size = New System.Drawing.Size(64, 20)
        Me.optSearchZeikomiKbn0.TabIndex = 0
        Me.optSearchZeikomiKbn0.TabStop = True
        Me.optSearchZeikomiKbn0.Text = "しない"
        '
        'optSearchZeikomiKbn1
        '
        Me.optSearchZeikomiKbn1.Location = New System.Drawing.Point(72, 0)
        Me.optSearchZeikomiKbn1.Name = "optSearchZeikomiKbn1"
        Me.optSearchZeikomiKbn1.Size = New System.Drawing.Size(105, 20)
        Me.optSearchZeikomiKbn1.TabIndex = 1
        Me.optSearchZeikomiKbn1.Text = "１万円未満"
        '
        'pnlTekiyoRonriKbn
        '
        Me.pnlTekiyoRonriKbn.Controls.Add(Me.optTekiyoRonriKbn0)
        Me.pnlTekiyoRonriKbn.Controls.Add(Me.optTekiyoRonriKbn1)
        Me.pnlTekiyoRonriKbn.Location = New System.Drawing.Point(462, 94)
        Me.pnlTekiyoRonriKbn.Name = "pnlTekiyoRonriKbn"
        Me.pnlTekiyoRonriKbn.Size = New System.Drawing.Size(120, 20)
        Me.pnlTekiyoRonriKbn.TabIndex = 16
        '
        'optTekiyoRonriKbn0
        '
        Me.optTekiyoRonriKbn0.Checked = True
        Me.optTekiyoRonriKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optTekiyoRonriKbn0.Name = "optTekiyoRonriKbn0"
        Me.optTekiyoRonriKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optTekiyoRonriKbn0.TabIndex = 0
        Me.optTekiyoRonriKbn0.TabStop = True
        Me.optTekiyoRonriKbn0.Text = "又は"
        '
        'optTekiyoRonriKbn1
        '
        Me.optTekiyoRonriKbn1.Location = New System.Drawing.Point(64, 0)
        Me.optTekiyoRonriKbn1.Name = "optTekiyoRonriKbn1"
        Me.optTekiyoRonriKbn1.Size = New System.Drawing.Size(54, 20)
        Me.optTekiyoRonriKbn1.TabIndex = 1
        Me.optTekiyoRonriKbn1.Text = "且つ"
        '
        'picTekiyo
        '
        Me.picTekiyo.BorderShadowColor = System.Drawing.Color.Empty
        Me.picTekiyo.Image = resources.GetObject("picTekiyo.Image")
        Me.picTekiyo.Location = New System.Drawing.Point(430, 70)
        Me.picTekiyo.Name = "picTekiyo"
        Me.picTekiyo.Size = New System.Drawing.Size(24, 68)
        Me.picTekiyo.TabIndex = 9
        '
        'gpbShiborikomi1
        '
        Me.gpbShiborikomi1.Controls.Add(Me.pnlKessanShiwakeKbn)
        Me.gpbShiborikomi1.Controls.Add(Me.uclKariKamokuHojoFrom)
        Me.gpbShiborikomi1.Controls.Add(Me.txtFromDenpyoMonth)
        Me.gpbShiborikomi1.Controls.Add(Me.uclKessanShiwakeKbn)
        Me.gpbShiborikomi1.Controls.Add(Me.uclKashiKamokuHojo)
        Me.gpbShiborikomi1.Controls.Add(Me.uclKariKamokuHojo)
        Me.gpbShiborikomi1.Controls.Add(Me.uclDenpyoDate)
        Me.gpbShiborikomi1.Controls.Add(Me.uclKiKbn)
        Me.gpbShiborikomi1.Controls.Add(Me.lblKiKbn)
        Me.gpbShiborikomi1.Controls.Add(Me.lblFromDenpyoMonth)
        Me.gpbShiborikomi1.Controls.Add(Me.lblFromDenpyoDay)
        Me.gpbShiborikomi1.Controls.Add(Me.txtFromDenpyoDay)
        Me.gpbShiborikomi1.Controls.Add(Me.lblFromToDenpyoDate)
        Me.gpbShiborikomi1.Controls.Add(Me.lblToDenpyoMonth)
        Me.gpbShiborikomi1.Controls.Add(Me.txtToDenpyoMonth)
        Me.gpbShiborikomi1.Controls.Add(Me.txtToDenpyoDay)
        Me.gpbShiborikomi1.Controls.Add(Me.lblToDenpyoDay)
        Me.gpbShiborikomi1.Controls.Add(Me.lblKariKamokuHojoFromTo)
        Me.gpbShiborikomi1.Controls.Add(Me.uclKariKamokuHojoTo)
        Me.gpbShiborikomi1.Controls.Add(Me.uclKashiKamokuHojoFrom)
        Me.gpbShiborikomi1.Controls.Add(Me.lblKashiKamokuHojoFromTo)
        Me.gpbShiborikomi1.Controls.Add(Me.uclKashiKamokuHojoTo)
        Me.gpbShiborikomi1.Controls.Add(Me.pnlKariRonriKbn)
        Me.gpbShiborikomi1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance11.ForeColor = System.Drawing.Color.Blue
        Me.gpbShiborikomi1.HeaderAppearance = Appearance11
        Me.gpbShiborikomi1.Location = New System.Drawing.Point(16, 5)
        Me.gpbShiborikomi1.Name = "gpbShiborikomi1"
        Me.gpbShiborikomi1.Size = New System.Drawing.Size(512, 152)
        Me.gpbShiborikomi1.TabIndex = 75
        Me.gpbShiborikomi1.Text = "絞込み項目１"
        '
        'pnlKessanShiwakeKbn
        '
        Me.pnlKessanShiwakeKbn.Controls.Add(Me.optKessanShiwakeKbn0)
        Me.pnlKessanShiwakeKbn.Controls.Add(Me.optKessanShiwakeKbn1)
        Me.pnlKessanShiwakeKbn.Controls.Add(Me.optKessanShiwakeKbn2)
        Me.pnlKessanShiwakeKbn.Location = New System.Drawing.Point(128, 120)
        Me.pnlKessanShiwakeKbn.Name = "pnlKessanShiwakeKbn"
        Me.pnlKessanShiwakeKbn.Size = New System.Drawing.Size(264, 20)
        Me.pnlKessanShiwakeKbn.TabIndex = 22
        '
        'optKessanShiwakeKbn0
        '
        Me.optKessanShiwakeKbn0.Checked = True
        Me.optKessanShiwakeKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optKessanShiwakeKbn0.Name = "optKessanShiwakeKbn0"
        Me.optKessanShiwakeKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optKessanShiwakeKbn0.TabIndex = 0
        Me.optKessanShiwakeKbn0.TabStop = True
        Me.optKessanShiwakeKbn0.Text = "含む"
        '
        'optKessanShiwakeKbn1
        '
        Me.optKessanShiwakeKbn1.Location = New System.Drawing.Point(64, 0)
        Me.optKessanShiwakeKbn1.Name = "optKessanShiwakeKbn1"
        Me.optKessanShiwakeKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optKessanShiwakeKbn1.TabIndex = 1
        Me.optKessanShiwakeKbn1.Text = "含まない"
        '
        'optKessanShiwakeKbn2
        '
        Me.optKessanShiwakeKbn2.Location = New System.Drawing.Point(152, 0)
        Me.optKessanShiwakeKbn2.Name = "optKessanShiwakeKbn2"
        Me.optKessanShiwakeKbn2.Size = New System.Drawing.Size(112, 20)
        Me.optKessanShiwakeKbn2.TabIndex = 2
        Me.optKessanShiwakeKbn2.Text = "決算仕訳のみ"
        '
        'uclKariKamokuHojoFrom
        '
        Me.uclKariKamokuHojoFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclKariKamokuHojoFrom.HojoGuideData = Nothing
        Me.uclKariKamokuHojoFrom.HojoModified = False
        Me.uclKariKamokuHojoFrom.KamokuGuideData = Nothing
        Me.uclKariKamokuHojoFrom.KamokuModified = False
        Me.uclKariKamokuHojoFrom.Location = New System.Drawing.Point(128, 72)
        Me.uclKariKamokuHojoFrom.Name = "uclKariKamokuHojoFrom"
        Me.uclKariKamokuHojoFrom.Size = New System.Drawing.Size(96, 20)
        Me.uclKariKamokuHojoFrom.TabIndex = 13
        '
        'txtFromDenpyoMonth
        '
        Me.txtFromDenpyoMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromDenpyoMonth.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFromDenpyoMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromDenpyoMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFromDenpyoMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromDenpyoMonth.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromDenpyoMonth.Location = New System.Drawing.Point(128, 48)
        Me.txtFromDenpyoMonth.MaxValue = New Decimal(New Integer() {13, 0, 0, 0})
        Me.txtFromDenpyoMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromDenpyoMonth.Name = "txtFromDenpyoMonth"
        Me.txtFromDenpyoMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromDenpyoMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtFromDenpyoMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFromDenpyoMonth.TabIndex = 3
        Me.txtFromDenpyoMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFromDenpyoMonth.Value = Nothing
        '
        'uclKessanShiwakeKbn
        '
        Me.uclKessanShiwakeKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKessanShiwakeKbn.Location = New System.Drawing.Point(16, 120)
        Me.uclKessanShiwakeKbn.Name = "uclKessanShiwakeKbn"
        Me.uclKessanShiwakeKbn.Size = New System.Drawing.Size(104, 20)
        Me.uclKessanShiwakeKbn.TabIndex = 21
        Me.uclKessanShiwakeKbn.TabStop = False
        Me.uclKessanShiwakeKbn.Text = "決算仕訳"
        '
        'uclKashiKamokuHojo
        '
        Me.uclKashiKamokuHojo.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKashiKamokuHojo.Location = New System.Drawing.Point(16, 96)
        Me.uclKashiKamokuHojo.Name = "uclKashiKamokuHojo"
        Me.uclKashiKamokuHojo.Size = New System.Drawing.Size(104, 20)
        Me.uclKashiKamokuHojo.TabIndex = 17
        Me.uclKashiKamokuHojo.TabStop = False
        Me.uclKashiKamokuHojo.Text = "貸方科目"
        '
        'uclKariKamokuHojo
        '
        Me.uclKariKamokuHojo.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKariKamokuHojo.Location = New System.Drawing.Point(16, 72)
        Me.uclKariKamokuHojo.Name = "uclKariKamokuHojo"
        Me.uclKariKamokuHojo.Size = New System.Drawing.Size(104, 20)
        Me.uclKariKamokuHojo.TabIndex = 12
        Me.uclKariKamokuHojo.TabStop = False
        Me.uclKariKamokuHojo.Text = "借方科目"
        '
        'uclDenpyoDate
        '
        Me.uclDenpyoDate.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclDenpyoDate.Location = New System.Drawing.Point(16, 48)
        Me.uclDenpyoDate.Name = "uclDenpyoDate"
        Me.uclDenpyoDate.Size = New System.Drawing.Size(104, 20)
        Me.uclDenpyoDate.TabIndex = 2
        Me.uclDenpyoDate.TabStop = False
        Me.uclDenpyoDate.Text = "日付"
        '
        'uclKiKbn
        '
        Me.uclKiKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKiKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclKiKbn.Name = "uclKiKbn"
        Me.uclKiKbn.Size = New System.Drawing.Size(104, 20)
        Me.uclKiKbn.TabIndex = 0
        Me.uclKiKbn.TabStop = False
        Me.uclKiKbn.Text = "出力区分"
        '
        'lblKiKbn
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKiKbn.Appearance = Appearance3
        Me.lblKiKbn.Location = New System.Drawing.Point(128, 24)
        Me.lblKiKbn.Name = "lblKiKbn"
        Me.lblKiKbn.Size = New System.Drawing.Size(40, 20)
        Me.lblKiKbn.TabIndex = 1
        '
        'lblFromDenpyoMonth
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblFromDenpyoMonth.Appearance = Appearance4
        Me.lblFromDenpyoMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblFromDenpyoMonth.Location = New System.Drawing.Point(152, 48)
        Me.lblFromDenpyoMonth.Name = "lblFromDenpyoMonth"
        Me.lblFromDenpyoMonth.Size = New System.Drawing.Size(24, 20)
        Me.lblFromDenpyoMonth.TabIndex = 4
        Me.lblFromDenpyoMonth.Text = "月"
        '
        'lblFromDenpyoDay
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblFromDenpyoDay.Appearance = Appearance5
        Me.lblFromDenpyoDay.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblFromDenpyoDay.Location = New System.Drawing.Point(200, 48)
        Me.lblFromDenpyoDay.Name = "lblFromDenpyoDay"
        Me.lblFromDenpyoDay.Size = New System.Drawing.Size(24, 20)
        Me.lblFromDenpyoDay.TabIndex = 6
        Me.lblFromDenpyoDay.Text = "日"
        '
        'txtFromDenpyoDay
        '
        Me.txtFromDenpyoDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromDenpyoDay.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFromDenpyoDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromDenpyoDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFromDenpyoDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromDenpyoDay.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromDenpyoDay.Location = New System.Drawing.Point(176, 48)
        Me.txtFromDenpyoDay.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtFromDenpyoDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromDenpyoDay.Name = "txtFromDenpyoDay"
        Me.txtFromDenpyoDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromDenpyoDay.Size = New System.Drawing.Size(24, 20)
        Me.txtFromDenpyoDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFromDenpyoDay.TabIndex = 5
        Me.txtFromDenpyoDay.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFromDenpyoDay.Value = Nothing
        '
        'lblFromToDenpyoDate
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblFromToDenpyoDate.Appearance = Appearance6
        Me.lblFromToDenpyoDate.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblFromToDenpyoDate.Location = New System.Drawing.Point(224, 48)
        Me.lblFromToDenpyoDate.Name = "lblFromToDenpyoDate"
        Me.lblFromToDenpyoDate.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToDenpyoDate.TabIndex = 7
        Me.lblFromToDenpyoDate.Text = "～"
        '
        'lblToDenpyoMonth
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblToDenpyoMonth.Appearance = Appearance7
        Me.lblToDenpyoMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblToDenpyoMonth.Location = New System.Drawing.Point(272, 48)
        Me.lblToDenpyoMonth.Name = "lblToDenpyoMonth"
        Me.lblToDenpyoMonth.Size = New System.Drawing.Size(24, 20)
        Me.lblToDenpyoMonth.TabIndex = 9
        Me.lblToDenpyoMonth.Text = "月"
        '
        'txtToDenpyoMonth
        '
        Me.txtToDenpyoMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToDenpyoMonth.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtToDenpyoMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToDenpyoMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtToDenpyoMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToDenpyoMonth.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToDenpyoMonth.Location = New System.Drawing.Point(248, 48)
        Me.txtToDenpyoMonth.MaxValue = New Decimal(New Integer() {13, 0, 0, 0})
        Me.txtToDenpyoMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToDenpyoMonth.Name = "txtToDenpyoMonth"
        Me.txtToDenpyoMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToDenpyoMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtToDenpyoMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtToDenpyoMonth.TabIndex = 8
        Me.txtToDenpyoMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtToDenpyoMonth.Value = Nothing
        '
        'txtToDenpyoDay
        '
        Me.txtToDenpyoDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToDenpyoDay.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtToDenpyoDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToDenpyoDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtToDenpyoDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToDenpyoDay.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToDenpyoDay.Location = New System.Drawing.Point(296, 48)
        Me.txtToDenpyoDay.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtToDenpyoDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToDenpyoDay.Name = "txtToDenpyoDay"
        Me.txtToDenpyoDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToDenpyoDay.Size = New System.Drawing.Size(24, 20)
        Me.txtToDenpyoDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtToDenpyoDay.TabIndex = 10
        Me.txtToDenpyoDay.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtToDenpyoDay.Value = Nothing
        '
        'lblToDenpyoDay
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblToDenpyoDay.Appearance = Appearance8
        Me.lblToDenpyoDay.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblToDenpyoDay.Location = New System.Drawing.Point(320, 48)
        Me.lblToDenpyoDay.Name = "lblToDenpyoDay"
        Me.lblToDenpyoDay.Size = New System.Drawing.Size(24, 20)
        Me.lblToDenpyoDay.TabIndex = 11
        Me.lblToDenpyoDay.Text = "日"
        '
        'lblKariKamokuHojoFromTo
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKariKamokuHojoFromTo.Appearance = Appearance9
        Me.lblKariKamokuHojoFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblKariKamokuHojoFromTo.Location = New System.Drawing.Point(224, 72)
        Me.lblKariKamokuHojoFromTo.Name = "lblKariKamokuHojoFromTo"
        Me.lblKariKamokuHojoFromTo.Size = New System.Drawing.Size(24, 20)
        Me.lblKariKamokuHojoFromTo.TabIndex = 14
        Me.lblKariKamokuHojoFromTo.Text = "～"
        '
        'uclKariKamokuHojoTo
        '
        Me.uclKariKamokuHojoTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclKariKamokuHojoTo.HojoGuideData = Nothing
        Me.uclKariKamokuHojoTo.HojoModified = False
        Me.uclKariKamokuHojoTo.KamokuGuideData = Nothing
        Me.uclKariKamokuHojoTo.KamokuModified = False
        Me.uclKariKamokuHojoTo.Location = New System.Drawing.Point(248, 72)
        Me.uclKariKamokuHojoTo.Name = "uclKariKamokuHojoTo"
        Me.uclKariKamokuHojoTo.Size = New System.Drawing.Size(96, 20)
        Me.uclKariKamokuHojoTo.TabIndex = 15
        '
        'uclKashiKamokuHojoFrom
        '
        Me.uclKashiKamokuHojoFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclKashiKamokuHojoFrom.HojoGuideData = Nothing
        Me.uclKashiKamokuHojoFrom.HojoModified = False
        Me.uclKashiKamokuHojoFrom.KamokuGuideData = Nothing
        Me.uclKashiKamokuHojoFrom.KamokuModified = False
        Me.uclKashiKamokuHojoFrom.Location = New System.Drawing.Point(128, 96)
        Me.uclKashiKamokuHojoFrom.Name = "uclKashiKamokuHojoFrom"
        Me.uclKashiKamokuHojoFrom.Size = New System.Drawing.Size(96, 20)
        Me.uclKashiKamokuHojoFrom.TabIndex = 18
        '
        'lblKashiKamokuHojoFromTo
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKashiKamokuHojoFromTo.Appearance = Appearance10
        Me.lblKashiKamokuHojoFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblKashiKamokuHojoFromTo.Location = New System.Drawing.Point(224, 96)
        Me.lblKashiKamokuHojoFromTo.Name = "lblKashiKamokuHojoFromTo"
        Me.lblKashiKamokuHojoFromTo.Size = New System.Drawing.Size(24, 20)
        Me.lblKashiKamokuHojoFromTo.TabIndex = 19
        Me.lblKashiKamokuHojoFromTo.Text = "～"
        '
        'uclKashiKamokuHojoTo
        '
        Me.uclKashiKamokuHojoTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclKashiKamokuHojoTo.HojoGuideData = Nothing
        Me.uclKashiKamokuHojoTo.HojoModified = False
        Me.uclKashiKamokuHojoTo.KamokuGuideData = Nothing
        Me.uclKashiKamokuHojoTo.KamokuModified = False
        Me.uclKashiKamokuHojoTo.Location = New System.Drawing.Point(248, 96)
        Me.uclKashiKamokuHojoTo.Name = "uclKashiKamokuHojoTo"
        Me.uclKashiKamokuHojoTo.Size = New System.Drawing.Size(96, 20)
        Me.uclKashiKamokuHojoTo.TabIndex = 20
        '
        'pnlKariRonriKbn
        '
        Me.pnlKariRonriKbn.Controls.Add(Me.optKariRonriKbn0)
        Me.pnlKariRonriKbn.Controls.Add(Me.optKariRonriKbn1)
        Me.pnlKariRonriKbn.Location = New System.Drawing.Point(360, 72)
        Me.pnlKariRonriKbn.Name = "pnlKariRonriKbn"
        Me.pnlKariRonriKbn.Size = New System.Drawing.Size(118, 20)
        Me.pnlKariRonriKbn.TabIndex = 16
        '
        'optKariRonriKbn0
        '
        Me.optKariRonriKbn0.Checked = True
        Me.optKariRonriKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optKariRonriKbn0.Name = "optKariRonriKbn0"
        Me.optKariRonriKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optKariRonriKbn0.TabIndex = 0
        Me.optKariRonriKbn0.TabStop = True
        Me.optKariRonriKbn0.Text = "又は"
        '
        'optKariRonriKbn1
        '
        Me.optKariRonriKbn1.Location = New System.Drawing.Point(64, 0)
        Me.optKariRonriKbn1.Name = "optKariRonriKbn1"
        Me.optKariRonriKbn1.Size = New System.Drawing.Size(51, 20)
        Me.optKariRonriKbn1.TabIndex = 1
        Me.optKariRonriKbn1.Text = "且つ"
        '
        'gpbShiborikomi3
        '
        Me.gpbShiborikomi3.Controls.Add(Me.uclKakuninMark)
        Me.gpbShiborikomi3.Controls.Add(Me.pnlNaibuTorihikiKbn)
        Me.gpbShiborikomi3.Controls.Add(Me.uclNaibuTorihikiKbn)
        Me.gpbShiborikomi3.Controls.Add(Me.uclFusen)
        Me.gpbShiborikomi3.Controls.Add(Me.uclKakunin)
        Me.gpbShiborikomi3.Controls.Add(Me.uclNarrowFusen)
        Me.gpbShiborikomi3.Controls.Add(Me.pnlDeleteKbn)
        Me.gpbShiborikomi3.Controls.Add(Me.uclDeleteKbn)
        Me.gpbShiborikomi3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance13.ForeColor = System.Drawing.Color.Blue
        Me.gpbShiborikomi3.HeaderAppearance = Appearance13
        Me.gpbShiborikomi3.Location = New System.Drawing.Point(536, 5)
        Me.gpbShiborikomi3.Name = "gpbShiborikomi3"
        Me.gpbShiborikomi3.Size = New System.Drawing.Size(464, 152)
        Me.gpbShiborikomi3.TabIndex = 77
        Me.gpbShiborikomi3.Text = "絞込み項目３"
        '
        'uclKakuninMark
        '
        Me.uclKakuninMark.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKakuninMark.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKakuninMark.Location = New System.Drawing.Point(104, 24)
        Me.uclKakuninMark.Modified = False
        Me.uclKakuninMark.Name = "uclKakuninMark"
        Me.uclKakuninMark.SelectedItem = Nothing
        Me.uclKakuninMark.SelectedText = Nothing
        Me.uclKakuninMark.Size = New System.Drawing.Size(56, 20)
        Me.uclKakuninMark.TabIndex = 1
        '
        'pnlNaibuTorihikiKbn
        '
        Me.pnlNaibuTorihikiKbn.Controls.Add(Me.optNaibuTorihikiKbn0)
        Me.pnlNaibuTorihikiKbn.Controls.Add(Me.optNaibuTorihikiKbn1)
        Me.pnlNaibuTorihikiKbn.Controls.Add(Me.optNaibuTorihikiKbn2)
        Me.pnlNaibuTorihikiKbn.Location = New System.Drawing.Point(104, 96)
        Me.pnlNaibuTorihikiKbn.Name = "pnlNaibuTorihikiKbn"
        Me.pnlNaibuTorihikiKbn.Size = New System.Drawing.Size(264, 20)
        Me.pnlNaibuTorihikiKbn.TabIndex = 5
        '
        'optNaibuTorihikiKbn0
        '
        Me.optNaibuTorihikiKbn0.Checked = True
        Me.optNaibuTorihikiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optNaibuTorihikiKbn0.Name = "optNaibuTorihikiKbn0"
        Me.optNaibuTorihikiKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optNaibuTorihikiKbn0.TabIndex = 0
        Me.optNaibuTorihikiKbn0.TabStop = True
        Me.optNaibuTorihikiKbn0.Text = "含む"
        '
        'optNaibuTorihikiKbn1
        '
        Me.optNaibuTorihikiKbn1.Location = New System.Drawing.Point(64, 0)
        Me.optNaibuTorihikiKbn1.Name = "optNaibuTorihikiKbn1"
        Me.optNaibuTorihikiKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optNaibuTorihikiKbn1.TabIndex = 1
        Me.optNaibuTorihikiKbn1.Text = "含まない"
        '
        'optNaibuTorihikiKbn2
        '
        Me.optNaibuTorihikiKbn2.Location = New System.Drawing.Point(152, 0)
        Me.optNaibuTorihikiKbn2.Name = "optNaibuTorihikiKbn2"
        Me.optNaibuTorihikiKbn2.Size = New System.Drawing.Size(112, 20)
        Me.optNaibuTorihikiKbn2.TabIndex = 2
        Me.optNaibuTorihikiKbn2.Text = "内部取引のみ"
        '
        'uclNaibuTorihikiKbn
        '
        Me.uclNaibuTorihikiKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclNaibuTorihikiKbn.Location = New System.Drawing.Point(16, 96)
        Me.uclNaibuTorihikiKbn.Name = "uclNaibuTorihikiKbn"
        Me.uclNaibuTorihikiKbn.Size = New System.Drawing.Size(80, 20)
        Me.uclNaibuTorihikiKbn.TabIndex = 4
        Me.uclNaibuTorihikiKbn.TabStop = False
        Me.uclNaibuTorihikiKbn.Text = "内部取引"
        '
        'uclFusen
        '
        Me.uclFusen.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFusen.Location = New System.Drawing.Point(16, 48)
        Me.uclFusen.Name = "uclFusen"
        Me.uclFusen.Size = New System.Drawing.Size(80, 20)
        Me.uclFusen.TabIndex = 2
        Me.uclFusen.TabStop = False
        Me.uclFusen.Text = "付箋紙"
        '
        'uclKakunin
        '
        Me.uclKakunin.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKakunin.Location = New System.Drawing.Point(16, 24)
        Me.uclKakunin.Name = "uclKakunin"
        Me.uclKakunin.Size = New System.Drawing.Size(80, 20)
        Me.uclKakunin.TabIndex = 0
        Me.uclKakunin.TabStop = False
        Me.uclKakunin.Text = "確認ﾏｰｸ"
        '
        'uclNarrowFusen
        '
        Me.uclNarrowFusen.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.uclNarrowFusen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclNarrowFusen.InputText = ""
        Me.uclNarrowFusen.Location = New System.Drawing.Point(104, 48)
        Me.uclNarrowFusen.Name = "uclNarrowFusen"
        Me.uclNarrowFusen.Size = New System.Drawing.Size(330, 40)
        Me.uclNarrowFusen.TabIndex = 3
        '
        'pnlDeleteKbn
        '
        Me.pnlDeleteKbn.Controls.Add(Me.optDeleteKbn1)
        Me.pnlDeleteKbn.Controls.Add(Me.optDeleteKbn0)
        Me.pnlDeleteKbn.Controls.Add(Me.optDeleteKbn2)
        Me.pnlDeleteKbn.Location = New System.Drawing.Point(104, 120)
        Me.pnlDeleteKbn.Name = "pnlDeleteKbn"
        Me.pnlDeleteKbn.Size = New System.Drawing.Size(264, 20)
        Me.pnlDeleteKbn.TabIndex = 5
        '
        'optDeleteKbn1
        '
        Me.optDeleteKbn1.Location = New System.Drawing.Point(0, 0)
        Me.optDeleteKbn1.Name = "optDeleteKbn1"
        Me.optDeleteKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optDeleteKbn1.TabIndex = 0
        Me.optDeleteKbn1.Text = "含む"
        '
        'optDeleteKbn0
        '
        Me.optDeleteKbn0.Checked = True
        Me.optDeleteKbn0.Location = New System.Drawing.Point(64, 0)
        Me.optDeleteKbn0.Name = "optDeleteKbn0"
        Me.optDeleteKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optDeleteKbn0.TabIndex = 1
        Me.optDeleteKbn0.TabStop = True
        Me.optDeleteKbn0.Text = "含まない"
        '
        'optDeleteKbn2
        '
        Me.optDeleteKbn2.Location = New System.Drawing.Point(152, 0)
        Me.optDeleteKbn2.Name = "optDeleteKbn2"
        Me.optDeleteKbn2.Size = New System.Drawing.Size(112, 20)
        Me.optDeleteKbn2.TabIndex = 2
        Me.optDeleteKbn2.Text = "削除仕訳のみ"
        '
        'uclDeleteKbn
        '
        Me.uclDeleteKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclDeleteKbn.Location = New System.Drawing.Point(16, 120)
        Me.uclDeleteKbn.Name = "uclDeleteKbn"
        Me.uclDeleteKbn.Size = New System.Drawing.Size(80, 20)
        Me.uclDeleteKbn.TabIndex = 4
        Me.uclDeleteKbn.TabStop = False
        Me.uclDeleteKbn.Text = "削除仕訳"
        '
        'frmZaiFw2HyojiShijiBase
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlBaseInput)
        Me.Controls.Add(Me.pnlBaseUserArea)
        Me.Name = "frmZaiFw2HyojiShijiBase"
        Me.Text = "frmZaiFw2HyojiShijiBase"
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlBaseUserArea, 0)
        Me.Controls.SetChildIndex(Me.pnlBaseInput, 0)
        Me.pnlBaseInput.ResumeLayout(False)
        CType(Me.gpbTokurei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTokurei.ResumeLayout(False)
        CType(Me.cmbTokurei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbShiborikomi2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiborikomi2.ResumeLayout(False)
        CType(Me.txtDenpyoNumberFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboInputMatchKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSeikyuKariKashiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKazeiKariKashiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboZeiritsuKariKashiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboInputKariKashiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBumonKariKashiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboZeiritsuMatchKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKazeiMatchKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSeikyuMatchKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDenpyoNumberTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingakuFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingakuTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInputKbn.ResumeLayout(False)
        Me.pnlZeikomiSanmanKbn.ResumeLayout(False)
        Me.pnlTekiyoRonriKbn.ResumeLayout(False)
        CType(Me.gpbShiborikomi1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiborikomi1.ResumeLayout(False)
        Me.pnlKessanShiwakeKbn.ResumeLayout(False)
        CType(Me.txtFromDenpyoMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromDenpyoDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToDenpyoMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToDenpyoDay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKariRonriKbn.ResumeLayout(False)
        CType(Me.gpbShiborikomi3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiborikomi3.ResumeLayout(False)
        Me.pnlNaibuTorihikiKbn.ResumeLayout(False)
        Me.pnlDeleteKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
