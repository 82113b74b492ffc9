Partial Public Class frmZaiKcShiwakeErrorSearchPatternSettei
    Inherits Fw.UI.frmZaiFwFormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiKcShiwakeErrorSearchPatternSettei))
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlBaseInput = New Framework.UI.JalnorexPanel
        Me.gpbTokurei = New Framework.UI.JalnorexGroupBox
        Me.cmbTokurei = New Framework.UI.JalnorexComboEditor
        Me.uclTokurei = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.gpbSort = New Framework.UI.JalnorexGroupBox
        Me.uclSortNumberKbn = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlSortNumberKbn = New Framework.UI.JalnorexPanel
        Me.optSortNumberKbn0 = New Framework.UI.JalnorexRadioButton
        Me.optSortNumberKbn1 = New Framework.UI.JalnorexRadioButton
        Me.gpbSearchPattern2 = New Framework.UI.JalnorexGroupBox
        Me.cmbSeikyuKbn = New Fw.UI.ZaiFwSeikyuKbnComboEditor
        Me.uclZeiritsuKbn = New Fw.UI.ZaiFwZeiRitsuKbnComboEditor
        Me.txtFromDenpyoNumber = New Framework.UI.JalnorexNumericEditor
        Me.uclFromKazeiKbn = New Fw.UI.ZaiFwKazeiKbnTextEditor
        Me.lblBumonCodeFromTo = New Framework.UI.JalnorexLabel
        Me.uclFromBumonCode = New Fw.UI.ZaiFwBumonIDTextEditor
        Me.cboInputMatchKbn = New Framework.UI.JalnorexComboEditor
        Me.cboSeikyuKariKashiKbn = New Framework.UI.JalnorexComboEditor
        Me.cboKazeiKariKashiKbn = New Framework.UI.JalnorexComboEditor
        Me.cboZeiritsuKariKashiKbn = New Framework.UI.JalnorexComboEditor
        Me.cboInputKariKashiKbn = New Framework.UI.JalnorexComboEditor
        Me.cboBumonKariKashiKbn = New Framework.UI.JalnorexComboEditor
        Me.txtTekiyo3 = New Framework.UI.JalnorexTextEditor
        Me.txtTekiyo2 = New Framework.UI.JalnorexTextEditor
        Me.txtTekiyo1 = New Framework.UI.JalnorexTextEditor
        Me.uclZeikomiSanmanKbn = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclSeikyuKbn = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclKazeiKbn = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclZeiritsu = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclInputKbn = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclBumonCode = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclTekiyo = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclKingaku = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclDenpyoNumber = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.cboZeiritsuMatchKbn = New Framework.UI.JalnorexComboEditor
        Me.cboKazeiMatchKbn = New Framework.UI.JalnorexComboEditor
        Me.cboSeikyuMatchKbn = New Framework.UI.JalnorexComboEditor
        Me.uclToBumonCode = New Fw.UI.ZaiFwBumonIDTextEditor
        Me.lblKazeiKbnFromTo = New Framework.UI.JalnorexLabel
        Me.uclToKazeiKbn = New Fw.UI.ZaiFwKazeiKbnTextEditor
        Me.lblFromDenpyoNumber = New Framework.UI.JalnorexLabel
        Me.lblDenpyoNumberFromTo = New Framework.UI.JalnorexLabel
        Me.txtToDenpyoNumber = New Framework.UI.JalnorexNumericEditor
        Me.lblToDenpyoNumber = New Framework.UI.JalnorexLabel
        Me.txtFromKingaku = New Framework.UI.JalnorexNumericEditor
        Me.lblKingakuFromTo = New Framework.UI.JalnorexLabel
        Me.txtToKingaku = New Framework.UI.JalnorexNumericEditor
        Me.lblFromKingaku = New Framework.UI.JalnorexLabel
        Me.lblToKingaku = New Framework.UI.JalnorexLabel
        Me.pnlInputKbn = New Framework.UI.JalnorexPanel
        Me.optInputKbnNull = New Framework.UI.JalnorexRadioButton
        Me.optInputKbn0 = New Framework.UI.JalnorexRadioButton
        Me.optInputKbn1 = New Framework.UI.JalnorexRadioButton
        Me.optInputKbn2 = New Framework.UI.JalnorexRadioButton
        Me.pnlZeikomiSanmanKbn = New Framework.UI.JalnorexPanel
        Me.optSearchZeikomiKbn4 = New Framework.UI.JalnorexRadioButton
        Me.optSearchZeikomiKbn3 = New Framework.UI.JalnorexRadioButton
        Me.optSearchZeikomiKbn2 = New Framework.UI.JalnorexRadioButton
        Me.optSearchZeikomiKbn0 = New Framework.UI.JalnorexRadioButton
        Me.optSearchZeikomiKbn1 = New Framework.UI.JalnorexRadioButton
        Me.pnlTekiyoRonriKbn = New Framework.UI.JalnorexPanel
        Me.optTekiyoRonriKbn0 = New Framework.UI.JalnorexRadioButton
        Me.optTekiyoRonriKbn1 = New Framework.UI.JalnorexRadioButton
        Me.picTekiyo = New Framework.UI.JalnorexPictureBox
        Me.gpbSearchPattern1 = New Framework.UI.JalnorexGroupBox
        Me.pnlKessanShiwakeKbn = New Framework.UI.JalnorexPanel
        Me.optKessanShiwakeKbn0 = New Framework.UI.JalnorexRadioButton
        Me.optKessanShiwakeKbn1 = New Framework.UI.JalnorexRadioButton
        Me.optKessanShiwakeKbn2 = New Framework.UI.JalnorexRadioButton
        Me.uclFromKariKamokuHojo = New Fw.UI.ZaiFwKamokuHojoIDTextEditor
        Me.uclKessanShiwakeKbn = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclKashiKamokuHojo = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclKariKamokuHojo = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.lblKariKamokuHojoFromTo = New Framework.UI.JalnorexLabel
        Me.uclToKariKamokuHojo = New Fw.UI.ZaiFwKamokuHojoIDTextEditor
        Me.uclFromKashiKamokuHojo = New Fw.UI.ZaiFwKamokuHojoIDTextEditor
        Me.lblKashiKamokuHojoFromTo = New Framework.UI.JalnorexLabel
        Me.uclToKashiKamokuHojo = New Fw.UI.ZaiFwKamokuHojoIDTextEditor
        Me.pnlKariRonriKbn = New Framework.UI.JalnorexPanel
        Me.optKariRonriKbn0 = New Framework.UI.JalnorexRadioButton
        Me.optKariRonriKbn1 = New Framework.UI.JalnorexRadioButton
        Me.gpbSearchPattern3 = New Framework.UI.JalnorexGroupBox
        Me.uclKakuninMark = New Fw.UI.ZaiFwKakuninMarkComboEditor
        Me.pnlNaibuTorihikiKbn = New Framework.UI.JalnorexPanel
        Me.optNaibuTorihikiKbn0 = New Framework.UI.JalnorexRadioButton
        Me.optNaibuTorihikiKbn1 = New Framework.UI.JalnorexRadioButton
        Me.optNaibuTorihikiKbn2 = New Framework.UI.JalnorexRadioButton
        Me.uclNaibuTorihikiKbn = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclFusen = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclKakunin = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclNarrowFusen = New Fw.UI.ZaiFwNarrowClipNote
        Me.pnlDeleteKbn = New Framework.UI.JalnorexPanel
        Me.optDeleteKbn1 = New Framework.UI.JalnorexRadioButton
        Me.optDeleteKbn0 = New Framework.UI.JalnorexRadioButton
        Me.optDeleteKbn2 = New Framework.UI.JalnorexRadioButton
        Me.uclDeleteKbn = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.txtSearchPatternName = New Framework.UI.JalnorexTextEditor
        Me.uclSearchPatternName = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlBaseUserArea = New Framework.UI.JalnorexPanel
        Me.cboSearchPatternName = New Framework.UI.JalnorexComboEditor
        Me.uclSearchPattern = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlBaseInput.SuspendLayout()
        CType(Me.gpbTokurei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTokurei.SuspendLayout()
        CType(Me.cmbTokurei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbSort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSort.SuspendLayout()
        Me.pnlSortNumberKbn.SuspendLayout()
        CType(Me.gpbSearchPattern2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSearchPattern2.SuspendLayout()
        CType(Me.txtFromDenpyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtToDenpyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInputKbn.SuspendLayout()
        Me.pnlZeikomiSanmanKbn.SuspendLayout()
        Me.pnlTekiyoRonriKbn.SuspendLayout()
        CType(Me.gpbSearchPattern1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSearchPattern1.SuspendLayout()
        Me.pnlKessanShiwakeKbn.SuspendLayout()
        Me.pnlKariRonriKbn.SuspendLayout()
        CType(Me.gpbSearchPattern3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSearchPattern3.SuspendLayout()
        Me.pnlNaibuTorihikiKbn.SuspendLayout()
        Me.pnlDeleteKbn.SuspendLayout()
        CType(Me.txtSearchPatternName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBaseUserArea.SuspendLayout()
        CType(Me.cboSearchPatternName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.SF2Enabled = False
        Me.uclBaseFunction.SF3Enabled = False
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 4
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.FixGuideString = resources.GetString("uclBaseFixGuide.FixGuideString")
        '
        'pnlBaseInput
        '
        Me.pnlBaseInput.Controls.Add(Me.gpbTokurei)
        Me.pnlBaseInput.Controls.Add(Me.gpbSort)
        Me.pnlBaseInput.Controls.Add(Me.gpbSearchPattern2)
        Me.pnlBaseInput.Controls.Add(Me.gpbSearchPattern1)
        Me.pnlBaseInput.Controls.Add(Me.gpbSearchPattern3)
        Me.pnlBaseInput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBaseInput.Location = New System.Drawing.Point(0, 72)
        Me.pnlBaseInput.Name = "pnlBaseInput"
        Me.pnlBaseInput.Size = New System.Drawing.Size(1016, 489)
        Me.pnlBaseInput.TabIndex = 2
        '
        'gpbTokurei
        '
        Me.gpbTokurei.Controls.Add(Me.cmbTokurei)
        Me.gpbTokurei.Controls.Add(Me.uclTokurei)
        Me.gpbTokurei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbTokurei.HeaderAppearance = Appearance5
        Me.gpbTokurei.Location = New System.Drawing.Point(642, 168)
        Me.gpbTokurei.Name = "gpbTokurei"
        Me.gpbTokurei.Size = New System.Drawing.Size(362, 46)
        Me.gpbTokurei.TabIndex = 3
        Me.gpbTokurei.Text = "検索項目４"
        '
        'cmbTokurei
        '
        Me.cmbTokurei.ControlEffect = GrapeCity.Win.Input.ControlEffect.Blue
        Me.cmbTokurei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTokurei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTokurei.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbTokurei.Location = New System.Drawing.Point(166, KazeiKariKashiKbn)
        Me.cmbTokurei.MaxDropDownItems = BumonKariKashiKbn
        Me.cmbTokurei.Name = "cmbTokurei"
        Me.cmbTokurei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cmbTokurei.Size = New System.Drawing.Size(190, SeikyuKariKashiKbn)
        Me.cmbTokurei.TabIndex = 24
        Me.cmbTokurei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cmbTokurei.Value = ""
        '
        'uclTokurei
        '
        Me.uclTokurei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTokurei.Location = New System.Drawing.Point(BumonKariKashiKbn, KazeiKariKashiKbn)
        Me.uclTokurei.Name = "uclTokurei"
        Me.uclTokurei.Size = New System.Drawing.Size(144, SeikyuKariKashiKbn)
        Me.uclTokurei.TabIndex = 0
        Me.uclTokurei.TabStop = False
        Me.uclTokurei.Text = "帳簿のみ保存の特例"
        '
        'gpbSort
        '
        Me.gpbSort.Controls.Add(Me.uclSortNumberKbn)
        Me.gpbSort.Controls.Add(Me.pnlSortNumberKbn)
        Me.gpbSort.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance10.ForeColor = System.Drawing.Color.Blue
        Me.gpbSort.HeaderAppearance = Appearance10
        Me.gpbSort.Location = New System.Drawing.Point(642, 228)
        Me.gpbSort.Name = "gpbSort"
        Me.gpbSort.Size = New System.Drawing.Size(362, 56)
        Me.gpbSort.TabIndex = 4
        Me.gpbSort.Text = "表示項目"
        '
        'uclSortNumberKbn
        '
        Me.uclSortNumberKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSortNumberKbn.Location = New System.Drawing.Point(BumonKariKashiKbn, 24)
        Me.uclSortNumberKbn.Name = "uclSortNumberKbn"
        Me.uclSortNumberKbn.Size = New System.Drawing.Size(128, SeikyuKariKashiKbn)
        Me.uclSortNumberKbn.TabIndex = 0
        Me.uclSortNumberKbn.TabStop = False
        Me.uclSortNumberKbn.Text = "表示順"
        '
        'pnlSortNumberKbn
        '
        Me.pnlSortNumberKbn.Controls.Add(Me.optSortNumberKbn0)
        Me.pnlSortNumberKbn.Controls.Add(Me.optSortNumberKbn1)
        Me.pnlSortNumberKbn.Location = New System.Drawing.Point(152, 24)
        Me.pnlSortNumberKbn.Name = "pnlSortNumberKbn"
        Me.pnlSortNumberKbn.Size = New System.Drawing.Size(160, SeikyuKariKashiKbn)
        Me.pnlSortNumberKbn.TabIndex = 1
        '
        'optSortNumberKbn0
        '
        Me.optSortNumberKbn0.Checked = True
        Me.optSortNumberKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optSortNumberKbn0.Name = "optSortNumberKbn0"
        Me.optSortNumberKbn0.Size = New System.Drawing.Size(72, SeikyuKariKashiKbn)
        Me.optSortNumberKbn0.TabIndex = 0
        Me.optSortNumberKbn0.TabStop = True
        Me.optSortNumberKbn0.Text = "日付順"
        '
        'optSortNumberKbn1
        '
        Me.optSortNumberKbn1.Location = New System.Drawing.Point(80, 0)
        Me.optSortNumberKbn1.Name = "optSortNumberKbn1"
        Me.optSortNumberKbn1.Size = New System.Drawing.Size(80, SeikyuKariKashiKbn)
        Me.optSortNumberKbn1.TabIndex = 1
        Me.optSortNumberKbn1.Text = "入力順"
        '
        'gpbSearchPattern2
        '
        Me.gpbSearchPattern2.Controls.Add(Me.cmbSeikyuKbn)
        Me.gpbSearchPattern2.Controls.Add(Me.uclZeiritsuKbn)
        Me.gpbSearchPattern2.Controls.Add(Me.txtFromDenpyoNumber)
        Me.gpbSearchPattern2.Controls.Add(Me.uclFromKazeiKbn)
        Me.gpbSearchPattern2.Controls.Add(Me.lblBumonCodeFromTo)
        Me.gpbSearchPattern2.Controls.Add(Me.uclFromBumonCode)
        Me.gpbSearchPattern2.Controls.Add(Me.cboInputMatchKbn)
        Me.gpbSearchPattern2.Controls.Add(Me.cboSeikyuKariKashiKbn)
        Me.gpbSearchPattern2.Controls.Add(Me.cboKazeiKariKashiKbn)
        Me.gpbSearchPattern2.Controls.Add(Me.cboZeiritsuKariKashiKbn)
        Me.gpbSearchPattern2.Controls.Add(Me.cboInputKariKashiKbn)
        Me.gpbSearchPattern2.Controls.Add(Me.cboBumonKariKashiKbn)
        Me.gpbSearchPattern2.Controls.Add(Me.txtTekiyo3)
        Me.gpbSearchPattern2.Controls.Add(Me.txtTekiyo2)
        Me.gpbSearchPattern2.Controls.Add(Me.txtTekiyo1)
        Me.gpbSearchPattern2.Controls.Add(Me.uclZeikomiSanmanKbn)
        Me.gpbSearchPattern2.Controls.Add(Me.uclSeikyuKbn)
        Me.gpbSearchPattern2.Controls.Add(Me.uclKazeiKbn)
        Me.gpbSearchPattern2.Controls.Add(Me.uclZeiritsu)
        Me.gpbSearchPattern2.Controls.Add(Me.uclInputKbn)
        Me.gpbSearchPattern2.Controls.Add(Me.uclBumonCode)
        Me.gpbSearchPattern2.Controls.Add(Me.uclTekiyo)
        Me.gpbSearchPattern2.Controls.Add(Me.uclKingaku)
        Me.gpbSearchPattern2.Controls.Add(Me.uclDenpyoNumber)
        Me.gpbSearchPattern2.Controls.Add(Me.cboZeiritsuMatchKbn)
        Me.gpbSearchPattern2.Controls.Add(Me.cboKazeiMatchKbn)
        Me.gpbSearchPattern2.Controls.Add(Me.cboSeikyuMatchKbn)
        Me.gpbSearchPattern2.Controls.Add(Me.uclToBumonCode)
        Me.gpbSearchPattern2.Controls.Add(Me.lblKazeiKbnFromTo)
        Me.gpbSearchPattern2.Controls.Add(Me.uclToKazeiKbn)
        Me.gpbSearchPattern2.Controls.Add(Me.lblFromDenpyoNumber)
        Me.gpbSearchPattern2.Controls.Add(Me.lblDenpyoNumberFromTo)
        Me.gpbSearchPattern2.Controls.Add(Me.txtToDenpyoNumber)
        Me.gpbSearchPattern2.Controls.Add(Me.lblToDenpyoNumber)
        Me.gpbSearchPattern2.Controls.Add(Me.txtFromKingaku)
        Me.gpbSearchPattern2.Controls.Add(Me.lblKingakuFromTo)
        Me.gpbSearchPattern2.Controls.Add(Me.txtToKingaku)
        Me.gpbSearchPattern2.Controls.Add(Me.lblFromKingaku)
        Me.gpbSearchPattern2.Controls.Add(Me.lblToKingaku)
        Me.gpbSearchPattern2.Controls.Add(Me.pnlInputKbn)
        Me.gpbSearchPattern2.Controls.Add(Me.pnlZeikomiSanmanKbn)
        Me.gpbSearchPattern2.Controls.Add(Me.pnlTekiyoRonriKbn)
        Me.gpbSearchPattern2.Controls.Add(Me.picTekiyo)
        Me.gpbSearchPattern2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance11.ForeColor = System.Drawing.Color.Blue
        Me.gpbSearchPattern2.HeaderAppearance = Appearance11
        Me.gpbSearchPattern2.Location = New System.Drawing.Point(BumonKariKashiKbn, 168)
        Me.gpbSearchPattern2.Name = "gpbSearchPattern2"
        Me.gpbSearchPattern2.Size = New System.Drawing.Size(616, 315)
        Me.gpbSearchPattern2.TabIndex = 1
        Me.gpbSearchPattern2.Text = "検索項目２"
        '
        'cmbSeikyuKbn
        '
        Me.cmbSeikyuKbn.IsMaster = True
        Me.cmbSeikyuKbn.Location = New System.Drawing.Point(304, 240)
        Me.cmbSeikyuKbn.Modified = False
        Me.cmbSeikyuKbn.Name = "cmbSeikyuKbn"
        Me.cmbSeikyuKbn.SelectedItem = Nothing
        Me.cmbSeikyuKbn.SelectedText = Nothing
        Me.cmbSeikyuKbn.Size = New System.Drawing.Size(83, SeikyuKariKashiKbn)
        Me.cmbSeikyuKbn.TabIndex = 40
        Me.cmbSeikyuKbn.TargetDate = New Date(CType(0, Long))
        '
        'uclZeiritsuKbn
        '
        Me.uclZeiritsuKbn.ForcedUseZeiritsuKbn = CType(resources.GetObject("uclZeiritsuKbn.ForcedUseZeiritsuKbn"), System.Collections.Generic.List(Of String))
        Me.uclZeiritsuKbn.Location = New System.Drawing.Point(304, 192)
        Me.uclZeiritsuKbn.Modified = False
        Me.uclZeiritsuKbn.Name = "uclZeiritsuKbn"
        Me.uclZeiritsuKbn.SelectedItem = Nothing
        Me.uclZeiritsuKbn.Size = New System.Drawing.Size(105, SeikyuKariKashiKbn)
        Me.uclZeiritsuKbn.TabIndex = 30
        Me.uclZeiritsuKbn.ValidDate = New Date(CType(0, Long))
        '
        'txtFromDenpyoNumber
        '
        Me.txtFromDenpyoNumber.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromDenpyoNumber.ClearAction = GrapeCity.Win.Input.ClearAction.FixMinValue
        Me.txtFromDenpyoNumber.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtFromDenpyoNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromDenpyoNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromDenpyoNumber.Format = New GrapeCity.Win.Input.NumberFormat("######", "", "", "-", "", "", "")
        Me.txtFromDenpyoNumber.Location = New System.Drawing.Point(128, 24)
        Me.txtFromDenpyoNumber.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtFromDenpyoNumber.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromDenpyoNumber.Name = "txtFromDenpyoNumber"
        Me.txtFromDenpyoNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromDenpyoNumber.Size = New System.Drawing.Size(56, SeikyuKariKashiKbn)
        Me.txtFromDenpyoNumber.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromDenpyoNumber.TabIndex = 1
        Me.txtFromDenpyoNumber.Value = Nothing
        '
        'uclFromKazeiKbn
        '
        Me.uclFromKazeiKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uclFromKazeiKbn.GuideData = Nothing
        Me.uclFromKazeiKbn.GuideType = "0"
        Me.uclFromKazeiKbn.KazeiType = "M_CmmKomonsakiInfo.KazeiKbn"
        Me.uclFromKazeiKbn.KiKbn = Fw.Data.ZaiFwConst.KiKbn.NoneKian
        Me.uclFromKazeiKbn.Location = New System.Drawing.Point(304, 216)
        Me.uclFromKazeiKbn.Modified = False
        Me.uclFromKazeiKbn.Name = "uclFromKazeiKbn"
        Me.uclFromKazeiKbn.Size = New System.Drawing.Size(24, SeikyuKariKashiKbn)
        Me.uclFromKazeiKbn.TabIndex = 34
        Me.uclFromKazeiKbn.Value = Nothing
        '
        'lblBumonCodeFromTo
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblBumonCodeFromTo.Appearance = Appearance2
        Me.lblBumonCodeFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblBumonCodeFromTo.Location = New System.Drawing.Point(280, 144)
        Me.lblBumonCodeFromTo.Name = "lblBumonCodeFromTo"
        Me.lblBumonCodeFromTo.Size = New System.Drawing.Size(24, SeikyuKariKashiKbn)
        Me.lblBumonCodeFromTo.TabIndex = 21
        Me.lblBumonCodeFromTo.Text = "～"
        '
        'uclFromBumonCode
        '
        Me.uclFromBumonCode.BumonLevel = 0
        Me.uclFromBumonCode.GuideData = Nothing
        Me.uclFromBumonCode.IsHasseiBumon = False
        Me.uclFromBumonCode.IsHiddenCodePlaceholder = False
        Me.uclFromBumonCode.IsKyotsuhiBumon = False
        Me.uclFromBumonCode.IsNinniShukeisaki = False
        Me.uclFromBumonCode.IsNullSearch = True
        Me.uclFromBumonCode.Location = New System.Drawing.Point(240, 144)
        Me.uclFromBumonCode.MessageID = ErrBumonCode
        Me.uclFromBumonCode.Modified = False
        Me.uclFromBumonCode.Name = "uclFromBumonCode"
        Me.uclFromBumonCode.Size = New System.Drawing.Size(40, SeikyuKariKashiKbn)
        Me.uclFromBumonCode.TabIndex = SeikyuKariKashiKbn
        '
        'cboInputMatchKbn
        '
        Me.cboInputMatchKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Blue
        Me.cboInputMatchKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboInputMatchKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboInputMatchKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "一致", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "以外", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboInputMatchKbn.Location = New System.Drawing.Point(240, 168)
        Me.cboInputMatchKbn.Name = "cboInputMatchKbn"
        Me.cboInputMatchKbn.SelectedItem = New GrapeCity.Win.Input.ComboItem(0, Nothing, "一致", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)
        Me.cboInputMatchKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboInputMatchKbn.Size = New System.Drawing.Size(56, SeikyuKariKashiKbn)
        Me.cboInputMatchKbn.TabIndex = 25
        Me.cboInputMatchKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cboInputMatchKbn.Value = "一致"
        '
        'cboSeikyuKariKashiKbn
        '
        Me.cboSeikyuKariKashiKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Blue
        Me.cboSeikyuKariKashiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSeikyuKariKashiKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboSeikyuKariKashiKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸いずれか", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "借方のみ", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "貸方のみ", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸両方", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboSeikyuKariKashiKbn.Location = New System.Drawing.Point(128, 240)
        Me.cboSeikyuKariKashiKbn.Name = "cboSeikyuKariKashiKbn"
        Me.cboSeikyuKariKashiKbn.SelectedItem = New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸いずれか", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)
        Me.cboSeikyuKariKashiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboSeikyuKariKashiKbn.Size = New System.Drawing.Size(104, SeikyuKariKashiKbn)
        Me.cboSeikyuKariKashiKbn.TabIndex = 38
        Me.cboSeikyuKariKashiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cboSeikyuKariKashiKbn.Value = "借貸いずれか"
        '
        'cboKazeiKariKashiKbn
        '
        Me.cboKazeiKariKashiKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Blue
        Me.cboKazeiKariKashiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKazeiKariKashiKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKazeiKariKashiKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸いずれか", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "借方のみ", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "貸方のみ", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸両方", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKazeiKariKashiKbn.Location = New System.Drawing.Point(128, 216)
        Me.cboKazeiKariKashiKbn.Name = "cboKazeiKariKashiKbn"
        Me.cboKazeiKariKashiKbn.SelectedItem = New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸いずれか", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)
        Me.cboKazeiKariKashiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboKazeiKariKashiKbn.Size = New System.Drawing.Size(104, SeikyuKariKashiKbn)
        Me.cboKazeiKariKashiKbn.TabIndex = 32
        Me.cboKazeiKariKashiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cboKazeiKariKashiKbn.Value = "借貸いずれか"
        '
        'cboZeiritsuKariKashiKbn
        '
        Me.cboZeiritsuKariKashiKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Blue
        Me.cboZeiritsuKariKashiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZeiritsuKariKashiKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboZeiritsuKariKashiKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸いずれか", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "借方のみ", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "貸方のみ", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸両方", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboZeiritsuKariKashiKbn.Location = New System.Drawing.Point(128, 192)
        Me.cboZeiritsuKariKashiKbn.Name = "cboZeiritsuKariKashiKbn"
        Me.cboZeiritsuKariKashiKbn.SelectedItem = New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸いずれか", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)
        Me.cboZeiritsuKariKashiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboZeiritsuKariKashiKbn.Size = New System.Drawing.Size(104, SeikyuKariKashiKbn)
        Me.cboZeiritsuKariKashiKbn.TabIndex = 28
        Me.cboZeiritsuKariKashiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cboZeiritsuKariKashiKbn.Value = "借貸いずれか"
        '
        'cboInputKariKashiKbn
        '
        Me.cboInputKariKashiKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Blue
        Me.cboInputKariKashiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboInputKariKashiKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboInputKariKashiKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸いずれか", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "借方のみ", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "貸方のみ", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸両方", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboInputKariKashiKbn.Location = New System.Drawing.Point(128, 168)
        Me.cboInputKariKashiKbn.Name = "cboInputKariKashiKbn"
        Me.cboInputKariKashiKbn.SelectedItem = New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸いずれか", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)
        Me.cboInputKariKashiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboInputKariKashiKbn.Size = New System.Drawing.Size(104, SeikyuKariKashiKbn)
        Me.cboInputKariKashiKbn.TabIndex = 24
        Me.cboInputKariKashiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cboInputKariKashiKbn.Value = "借貸いずれか"
        '
        'cboBumonKariKashiKbn
        '
        Me.cboBumonKariKashiKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Blue
        Me.cboBumonKariKashiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBumonKariKashiKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboBumonKariKashiKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸いずれか", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "借方のみ", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "貸方のみ", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸両方", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboBumonKariKashiKbn.Location = New System.Drawing.Point(128, 144)
        Me.cboBumonKariKashiKbn.Name = "cboBumonKariKashiKbn"
        Me.cboBumonKariKashiKbn.SelectedItem = New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸いずれか", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)
        Me.cboBumonKariKashiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboBumonKariKashiKbn.Size = New System.Drawing.Size(104, SeikyuKariKashiKbn)
        Me.cboBumonKariKashiKbn.TabIndex = KazeiKariKashiKbn
        Me.cboBumonKariKashiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cboBumonKariKashiKbn.Value = "借貸いずれか"
        '
        'txtTekiyo3
        '
        Me.txtTekiyo3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtTekiyo3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTekiyo3.Location = New System.Drawing.Point(128, 120)
        Me.txtTekiyo3.MaxLength = 36
        Me.txtTekiyo3.Name = "txtTekiyo3"
        Me.txtTekiyo3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTekiyo3.Size = New System.Drawing.Size(264, SeikyuKariKashiKbn)
        Me.txtTekiyo3.TabIndex = BumonKariKashiKbn
        '
        'txtTekiyo2
        '
        Me.txtTekiyo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtTekiyo2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTekiyo2.Location = New System.Drawing.Point(128, 96)
        Me.txtTekiyo2.MaxLength = 36
        Me.txtTekiyo2.Name = "txtTekiyo2"
        Me.txtTekiyo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTekiyo2.Size = New System.Drawing.Size(264, SeikyuKariKashiKbn)
        Me.txtTekiyo2.TabIndex = SeikyuMatchKbn
        '
        'txtTekiyo1
        '
        Me.txtTekiyo1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtTekiyo1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTekiyo1.Location = New System.Drawing.Point(128, 72)
        Me.txtTekiyo1.MaxLength = 36
        Me.txtTekiyo1.Name = "txtTekiyo1"
        Me.txtTekiyo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTekiyo1.Size = New System.Drawing.Size(264, SeikyuKariKashiKbn)
        Me.txtTekiyo1.TabIndex = ZeiritsuMatchKbn
        '
        'uclZeikomiSanmanKbn
        '
        Me.uclZeikomiSanmanKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclZeikomiSanmanKbn.Location = New System.Drawing.Point(BumonKariKashiKbn, 264)
        Me.uclZeikomiSanmanKbn.Name = "uclZeikomiSanmanKbn"
        Me.uclZeikomiSanmanKbn.Size = New System.Drawing.Size(208, SeikyuKariKashiKbn)
        Me.uclZeikomiSanmanKbn.TabIndex = 41
        Me.uclZeikomiSanmanKbn.TabStop = False
        Me.uclZeikomiSanmanKbn.Text = "税込み金額の伝票検索"
        '
        'uclSeikyuKbn
        '
        Me.uclSeikyuKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSeikyuKbn.Location = New System.Drawing.Point(BumonKariKashiKbn, 240)
        Me.uclSeikyuKbn.Name = "uclSeikyuKbn"
        Me.uclSeikyuKbn.Size = New System.Drawing.Size(104, SeikyuKariKashiKbn)
        Me.uclSeikyuKbn.TabIndex = 37
        Me.uclSeikyuKbn.TabStop = False
        Me.uclSeikyuKbn.Text = "請求区分"
        '
        'uclKazeiKbn
        '
        Me.uclKazeiKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKazeiKbn.Location = New System.Drawing.Point(BumonKariKashiKbn, 216)
        Me.uclKazeiKbn.Name = "uclKazeiKbn"
        Me.uclKazeiKbn.Size = New System.Drawing.Size(104, SeikyuKariKashiKbn)
        Me.uclKazeiKbn.TabIndex = 31
        Me.uclKazeiKbn.TabStop = False
        Me.uclKazeiKbn.Text = "課税区分"
        '
        'uclZeiritsu
        '
        Me.uclZeiritsu.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclZeiritsu.Location = New System.Drawing.Point(BumonKariKashiKbn, 192)
        Me.uclZeiritsu.Name = "uclZeiritsu"
        Me.uclZeiritsu.Size = New System.Drawing.Size(104, SeikyuKariKashiKbn)
        Me.uclZeiritsu.TabIndex = 27
        Me.uclZeiritsu.TabStop = False
        Me.uclZeiritsu.Text = "税率区分"
        '
        'uclInputKbn
        '
        Me.uclInputKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclInputKbn.Location = New System.Drawing.Point(BumonKariKashiKbn, 168)
        Me.uclInputKbn.Name = "uclInputKbn"
        Me.uclInputKbn.Size = New System.Drawing.Size(104, SeikyuKariKashiKbn)
        Me.uclInputKbn.TabIndex = 23
        Me.uclInputKbn.TabStop = False
        Me.uclInputKbn.Text = "入力区分"
        '
        'uclBumonCode
        '
        Me.uclBumonCode.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBumonCode.Location = New System.Drawing.Point(BumonKariKashiKbn, 144)
        Me.uclBumonCode.Name = "uclBumonCode"
        Me.uclBumonCode.Size = New System.Drawing.Size(104, SeikyuKariKashiKbn)
        Me.uclBumonCode.TabIndex = ZeiritsuKariKashiKbn
        Me.uclBumonCode.TabStop = False
        Me.uclBumonCode.Text = "部門"
        '
        'uclTekiyo
        '
        Me.uclTekiyo.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyo.Location = New System.Drawing.Point(BumonKariKashiKbn, 72)
        Me.uclTekiyo.Name = "uclTekiyo"
        Me.uclTekiyo.Size = New System.Drawing.Size(104, SeikyuKariKashiKbn)
        Me.uclTekiyo.TabIndex = InputMatchKbn
        Me.uclTekiyo.TabStop = False
        Me.uclTekiyo.Text = "摘要"
        '
        'uclKingaku
        '
        Me.uclKingaku.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKingaku.Location = New System.Drawing.Point(BumonKariKashiKbn, 48)
        Me.uclKingaku.Name = "uclKingaku"
        Me.uclKingaku.Size = New System.Drawing.Size(104, SeikyuKariKashiKbn)
        Me.uclKingaku.TabIndex = 6
        Me.uclKingaku.TabStop = False
        Me.uclKingaku.Text = "金額"
        '
        'uclDenpyoNumber
        '
        Me.uclDenpyoNumber.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclDenpyoNumber.Location = New System.Drawing.Point(BumonKariKashiKbn, 24)
        Me.uclDenpyoNumber.Name = "uclDenpyoNumber"
        Me.uclDenpyoNumber.Size = New System.Drawing.Size(104, SeikyuKariKashiKbn)
        Me.uclDenpyoNumber.TabIndex = 0
        Me.uclDenpyoNumber.TabStop = False
        Me.uclDenpyoNumber.Text = "伝票番号"
        '
        'cboZeiritsuMatchKbn
        '
        Me.cboZeiritsuMatchKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Blue
        Me.cboZeiritsuMatchKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZeiritsuMatchKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboZeiritsuMatchKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "一致", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "以外", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboZeiritsuMatchKbn.Location = New System.Drawing.Point(240, 192)
        Me.cboZeiritsuMatchKbn.Name = "cboZeiritsuMatchKbn"
        Me.cboZeiritsuMatchKbn.SelectedItem = New GrapeCity.Win.Input.ComboItem(0, Nothing, "一致", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)
        Me.cboZeiritsuMatchKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboZeiritsuMatchKbn.Size = New System.Drawing.Size(56, SeikyuKariKashiKbn)
        Me.cboZeiritsuMatchKbn.TabIndex = 29
        Me.cboZeiritsuMatchKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cboZeiritsuMatchKbn.Value = "一致"
        '
        'cboKazeiMatchKbn
        '
        Me.cboKazeiMatchKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Blue
        Me.cboKazeiMatchKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKazeiMatchKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKazeiMatchKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "一致", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "以外", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKazeiMatchKbn.Location = New System.Drawing.Point(240, 216)
        Me.cboKazeiMatchKbn.Name = "cboKazeiMatchKbn"
        Me.cboKazeiMatchKbn.SelectedItem = New GrapeCity.Win.Input.ComboItem(0, Nothing, "一致", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)
        Me.cboKazeiMatchKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboKazeiMatchKbn.Size = New System.Drawing.Size(56, SeikyuKariKashiKbn)
        Me.cboKazeiMatchKbn.TabIndex = 33
        Me.cboKazeiMatchKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cboKazeiMatchKbn.Value = "一致"
        '
        'cboSeikyuMatchKbn
        '
        Me.cboSeikyuMatchKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Blue
        Me.cboSeikyuMatchKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSeikyuMatchKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboSeikyuMatchKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "一致", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "以外", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboSeikyuMatchKbn.Location = New System.Drawing.Point(240, 240)
        Me.cboSeikyuMatchKbn.Name = "cboSeikyuMatchKbn"
        Me.cboSeikyuMatchKbn.SelectedItem = New GrapeCity.Win.Input.ComboItem(0, Nothing, "一致", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)
        Me.cboSeikyuMatchKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboSeikyuMatchKbn.Size = New System.Drawing.Size(56, SeikyuKariKashiKbn)
        Me.cboSeikyuMatchKbn.TabIndex = 39
        Me.cboSeikyuMatchKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cboSeikyuMatchKbn.Value = "一致"
        '
        'uclToBumonCode
        '
        Me.uclToBumonCode.BumonLevel = 0
        Me.uclToBumonCode.GuideData = Nothing
        Me.uclToBumonCode.IsHasseiBumon = False
        Me.uclToBumonCode.IsKyotsuhiBumon = False
        Me.uclToBumonCode.IsNinniShukeisaki = False
        Me.uclToBumonCode.Location = New System.Drawing.Point(304, 144)
        Me.uclToBumonCode.MessageID = ErrBumonCode
        Me.uclToBumonCode.Modified = False
        Me.uclToBumonCode.Name = "uclToBumonCode"
        Me.uclToBumonCode.Size = New System.Drawing.Size(40, SeikyuKariKashiKbn)
        Me.uclToBumonCode.TabIndex = 22
        '
        'lblKazeiKbnFromTo
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblKazeiKbnFromTo.Appearance = Appearance21
        Me.lblKazeiKbnFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblKazeiKbnFromTo.Location = New System.Drawing.Point(328, 216)
        Me.lblKazeiKbnFromTo.Name = "lblKazeiKbnFromTo"
        Me.lblKazeiKbnFromTo.Size = New System.Drawing.Size(24, SeikyuKariKashiKbn)
        Me.lblKazeiKbnFromTo.TabIndex = 35
        Me.lblKazeiKbnFromTo.Text = "～"
        '
        'uclToKazeiKbn
        '
        Me.uclToKazeiKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uclToKazeiKbn.GuideData = Nothing
        Me.uclToKazeiKbn.GuideType = "0"
        Me.uclToKazeiKbn.KazeiType = "M_CmmKomonsakiInfo.KazeiKbn"
        Me.uclToKazeiKbn.KiKbn = Fw.Data.ZaiFwConst.KiKbn.NoneKian
        Me.uclToKazeiKbn.Location = New System.Drawing.Point(352, 216)
        Me.uclToKazeiKbn.Modified = False
        Me.uclToKazeiKbn.Name = "uclToKazeiKbn"
        Me.uclToKazeiKbn.Size = New System.Drawing.Size(24, SeikyuKariKashiKbn)
        Me.uclToKazeiKbn.TabIndex = 36
        Me.uclToKazeiKbn.Value = Nothing
        '
        'lblFromDenpyoNumber
        '
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblFromDenpyoNumber.Appearance = Appearance22
        Me.lblFromDenpyoNumber.Location = New System.Drawing.Point(184, 24)
        Me.lblFromDenpyoNumber.Name = "lblFromDenpyoNumber"
        Me.lblFromDenpyoNumber.Size = New System.Drawing.Size(24, SeikyuKariKashiKbn)
        Me.lblFromDenpyoNumber.TabIndex = 2
        Me.lblFromDenpyoNumber.Text = "番"
        '
        'lblDenpyoNumberFromTo
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblDenpyoNumberFromTo.Appearance = Appearance25
        Me.lblDenpyoNumberFromTo.Location = New System.Drawing.Point(208, 24)
        Me.lblDenpyoNumberFromTo.Name = "lblDenpyoNumberFromTo"
        Me.lblDenpyoNumberFromTo.Size = New System.Drawing.Size(24, SeikyuKariKashiKbn)
        Me.lblDenpyoNumberFromTo.TabIndex = 3
        Me.lblDenpyoNumberFromTo.Text = "～"
        '
        'txtToDenpyoNumber
        '
        Me.txtToDenpyoNumber.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToDenpyoNumber.ClearAction = GrapeCity.Win.Input.ClearAction.FixMinValue
        Me.txtToDenpyoNumber.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtToDenpyoNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToDenpyoNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToDenpyoNumber.Format = New GrapeCity.Win.Input.NumberFormat("######", "", "", "-", "", "", "")
        Me.txtToDenpyoNumber.Location = New System.Drawing.Point(232, 24)
        Me.txtToDenpyoNumber.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtToDenpyoNumber.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToDenpyoNumber.Name = "txtToDenpyoNumber"
        Me.txtToDenpyoNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToDenpyoNumber.Size = New System.Drawing.Size(56, SeikyuKariKashiKbn)
        Me.txtToDenpyoNumber.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToDenpyoNumber.TabIndex = 4
        Me.txtToDenpyoNumber.Value = Nothing
        '
        'lblToDenpyoNumber
        '
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblToDenpyoNumber.Appearance = Appearance26
        Me.lblToDenpyoNumber.Location = New System.Drawing.Point(288, 24)
        Me.lblToDenpyoNumber.Name = "lblToDenpyoNumber"
        Me.lblToDenpyoNumber.Size = New System.Drawing.Size(24, SeikyuKariKashiKbn)
        Me.lblToDenpyoNumber.TabIndex = 5
        Me.lblToDenpyoNumber.Text = "番"
        '
        'txtFromKingaku
        '
        Me.txtFromKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.FixMinValue
        Me.txtFromKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtFromKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtFromKingaku.Location = New System.Drawing.Point(128, 48)
        Me.txtFromKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFromKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFromKingaku.Name = "txtFromKingaku"
        Me.txtFromKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromKingaku.Size = New System.Drawing.Size(128, SeikyuKariKashiKbn)
        Me.txtFromKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromKingaku.TabIndex = 7
        Me.txtFromKingaku.Value = Nothing
        '
        'lblKingakuFromTo
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblKingakuFromTo.Appearance = Appearance27
        Me.lblKingakuFromTo.Location = New System.Drawing.Point(280, 48)
        Me.lblKingakuFromTo.Name = "lblKingakuFromTo"
        Me.lblKingakuFromTo.Size = New System.Drawing.Size(24, SeikyuKariKashiKbn)
        Me.lblKingakuFromTo.TabIndex = 9
        Me.lblKingakuFromTo.Text = "～"
        '
        'txtToKingaku
        '
        Me.txtToKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.FixMinValue
        Me.txtToKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtToKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtToKingaku.Location = New System.Drawing.Point(304, 48)
        Me.txtToKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtToKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtToKingaku.Name = "txtToKingaku"
        Me.txtToKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToKingaku.Size = New System.Drawing.Size(128, SeikyuKariKashiKbn)
        Me.txtToKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToKingaku.TabIndex = 10
        Me.txtToKingaku.Value = Nothing
        '
        'lblFromKingaku
        '
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblFromKingaku.Appearance = Appearance28
        Me.lblFromKingaku.Location = New System.Drawing.Point(256, 48)
        Me.lblFromKingaku.Name = "lblFromKingaku"
        Me.lblFromKingaku.Size = New System.Drawing.Size(24, SeikyuKariKashiKbn)
        Me.lblFromKingaku.TabIndex = 8
        Me.lblFromKingaku.Text = "円"
        '
        'lblToKingaku
        '
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblToKingaku.Appearance = Appearance29
        Me.lblToKingaku.Location = New System.Drawing.Point(432, 48)
        Me.lblToKingaku.Name = "lblToKingaku"
        Me.lblToKingaku.Size = New System.Drawing.Size(24, SeikyuKariKashiKbn)
        Me.lblToKingaku.TabIndex = 11
        Me.lblToKingaku.Text = "円"
        '
        'pnlInputKbn
        '
        Me.pnlInputKbn.Controls.Add(Me.optInputKbnNull)
        Me.pnlInputKbn.Controls.Add(Me.optInputKbn0)
        Me.pnlInputKbn.Controls.Add(Me.optInputKbn1)
        Me.pnlInputKbn.Controls.Add(Me.optInputKbn2)
        Me.pnlInputKbn.Location = New System.Drawing.Point(304, 168)
        Me.pnlInputKbn.Name = "pnlInputKbn"
        Me.pnlInputKbn.Size = New System.Drawing.Size(305, SeikyuKariKashiKbn)
        Me.pnlInputKbn.TabIndex = 26
        '
        'optInputKbnNull
        '
        Me.optInputKbnNull.Checked = True
        Me.optInputKbnNull.Location = New System.Drawing.Point(0, 0)
        Me.optInputKbnNull.Name = "optInputKbnNull"
        Me.optInputKbnNull.Size = New System.Drawing.Size(80, SeikyuKariKashiKbn)
        Me.optInputKbnNull.TabIndex = 0
        Me.optInputKbnNull.TabStop = True
        Me.optInputKbnNull.Text = "指定なし"
        '
        'optInputKbn0
        '
        Me.optInputKbn0.Location = New System.Drawing.Point(88, 0)
        Me.optInputKbn0.Name = "optInputKbn0"
        Me.optInputKbn0.Size = New System.Drawing.Size(56, SeikyuKariKashiKbn)
        Me.optInputKbn0.TabIndex = 1
        Me.optInputKbn0.Text = "税外"
        '
        'optInputKbn1
        '
        Me.optInputKbn1.Location = New System.Drawing.Point(152, 0)
        Me.optInputKbn1.Name = "optInputKbn1"
        Me.optInputKbn1.Size = New System.Drawing.Size(72, SeikyuKariKashiKbn)
        Me.optInputKbn1.TabIndex = 2
        Me.optInputKbn1.Text = "税抜き"
        '
        'optInputKbn2
        '
        Me.optInputKbn2.Location = New System.Drawing.Point(232, 0)
        Me.optInputKbn2.Name = "optInputKbn2"
        Me.optInputKbn2.Size = New System.Drawing.Size(72, SeikyuKariKashiKbn)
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
        Me.pnlZeikomiSanmanKbn.Location = New System.Drawing.Point(232, 264)
        Me.pnlZeikomiSanmanKbn.Name = "pnlZeikomiSanmanKbn"
        Me.pnlZeikomiSanmanKbn.Size = New System.Drawing.Size(348, 46)
        Me.pnlZeikomiSanmanKbn.TabIndex = 42
        '
        'optSearchZeikomiKbn4
        '
        Me.optSearchZeikomiKbn4.Location = New System.Drawing.Point(183, 23)
        Me.optSearchZeikomiKbn4.Name = "optSearchZeikomiKbn4"
        Me.optSearchZeikomiKbn4.Size = New System.Drawing.Size(105, SeikyuKariKashiKbn)
        Me.optSearchZeikomiKbn4.TabIndex = 7
        Me.optSearchZeikomiKbn4.Text = "３万円以上"
        '
        'optSearchZeikomiKbn3
        '
        Me.optSearchZeikomiKbn3.Location = New System.Drawing.Point(72, 23)
        Me.optSearchZeikomiKbn3.Name = "optSearchZeikomiKbn3"
        Me.optSearchZeikomiKbn3.Size = New System.Drawing.Size(105, SeikyuKariKashiKbn)
        Me.optSearchZeikomiKbn3.TabIndex = 6
        Me.optSearchZeikomiKbn3.Text = "３万円未満"
        '
        'optSearchZeikomiKbn2
        '
        Me.optSearchZeikomiKbn2.Location = New System.Drawing.Point(183, 0)
        Me.optSearchZeikomiKbn2.Name = "optSearchZeikomiKbn2"
        Me.optSearchZeikomiKbn2.Size = New System.Drawing.Size(105, SeikyuKariKashiKbn)
        Me.optSearchZeikomiKbn2.TabIndex = 5
        Me.optSearchZeikomiKbn2.Text = "１万円以上"
        '
        'optSearchZeikomiKbn0
        '
        Me.optSearchZeikomiKbn0.Checked = True
        Me.optSearchZeikomiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optSearchZeikomiKbn0.Name = "optSearchZeikomiKbn0"
        Me.optSearchZeikomiKbn0.Size = New System.Drawing.Size(64, SeikyuKariKashiKbn)
        Me.optSearchZeikomiKbn0.TabIndex = 0
        Me.optSearchZeikomiKbn0.TabStop = True
        Me.optSearchZeikomiKbn0.Text = "しない"
        '
        'optSearchZeikomiKbn1
        '
        Me.optSearchZeikomiKbn1.Location = New System.Drawing.Point(72, 0)
        Me.optSearchZeikomiKbn1.Name = "optSearchZeikomiKbn1"
        Me.optSearchZeikomiKbn1.Size = New System.Drawing.Size(105, SeikyuKariKashiKbn)
        Me.optSearchZeikomiKbn1.TabIndex = 1
        Me.optSearchZeikomiKbn1.Text = "１万円未満"
        '
        'pnlTekiyoRonriKbn
        '
        Me.pnlTekiyoRonriKbn.Controls.Add(Me.optTekiyoRonriKbn0)
        Me.pnlTekiyoRonriKbn.Controls.Add(Me.optTekiyoRonriKbn1)
        Me.pnlTekiyoRonriKbn.Location = New System.Drawing.Point(432, 96)
        Me.pnlTekiyoRonriKbn.Name = "pnlTekiyoRonriKbn"
        Me.pnlTekiyoRonriKbn.Size = New System.Drawing.Size(120, SeikyuKariKashiKbn)
        Me.pnlTekiyoRonriKbn.TabIndex = InputKariKashiKbn
        '
        'optTekiyoRonriKbn0
        '
        Me.optTekiyoRonriKbn0.Checked = True
        Me.optTekiyoRonriKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optTekiyoRonriKbn0.Name = "optTekiyoRonriKbn0"
        Me.optTekiyoRonriKbn0.Size = New System.Drawing.Size(56, SeikyuKariKashiKbn)
        Me.optTekiyoRonriKbn0.TabIndex = 0
        Me.optTekiyoRonriKbn0.TabStop = True
        Me.optTekiyoRonriKbn0.Text = "又は"
        '
        'optTekiyoRonriKbn1
        '
        Me.optTekiyoRonriKbn1.Location = New System.Drawing.Point(64, 0)
        Me.optTekiyoRonriKbn1.Name = "optTekiyoRonriKbn1"
        Me.optTekiyoRonriKbn1.Size = New System.Drawing.Size(54, SeikyuKariKashiKbn)
        Me.optTekiyoRonriKbn1.TabIndex = 1
        Me.optTekiyoRonriKbn1.Text = "且つ"
        '
        'picTekiyo
        '
        Me.picTekiyo.BorderShadowColor = System.Drawing.Color.Empty
        Me.picTekiyo.Image = CType(resources.GetObject("picTekiyo.Image"), Object)
        Me.picTekiyo.Location = New System.Drawing.Point(400, 72)
        Me.picTekiyo.Name = "picTekiyo"
        Me.picTekiyo.Size = New System.Drawing.Size(24, 68)
        Me.picTekiyo.TabIndex = KazeiMatchKbn
        '
        'gpbSearchPattern1
        '
        Me.gpbSearchPattern1.Controls.Add(Me.pnlKessanShiwakeKbn)
        Me.gpbSearchPattern1.Controls.Add(Me.uclFromKariKamokuHojo)
        Me.gpbSearchPattern1.Controls.Add(Me.uclKessanShiwakeKbn)
        Me.gpbSearchPattern1.Controls.Add(Me.uclKashiKamokuHojo)
        Me.gpbSearchPattern1.Controls.Add(Me.uclKariKamokuHojo)
        Me.gpbSearchPattern1.Controls.Add(Me.lblKariKamokuHojoFromTo)
        Me.gpbSearchPattern1.Controls.Add(Me.uclToKariKamokuHojo)
        Me.gpbSearchPattern1.Controls.Add(Me.uclFromKashiKamokuHojo)
        Me.gpbSearchPattern1.Controls.Add(Me.lblKashiKamokuHojoFromTo)
        Me.gpbSearchPattern1.Controls.Add(Me.uclToKashiKamokuHojo)
        Me.gpbSearchPattern1.Controls.Add(Me.pnlKariRonriKbn)
        Me.gpbSearchPattern1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance30.ForeColor = System.Drawing.Color.Blue
        Me.gpbSearchPattern1.HeaderAppearance = Appearance30
        Me.gpbSearchPattern1.Location = New System.Drawing.Point(BumonKariKashiKbn, 8)
        Me.gpbSearchPattern1.Name = "gpbSearchPattern1"
        Me.gpbSearchPattern1.Size = New System.Drawing.Size(512, 104)
        Me.gpbSearchPattern1.TabIndex = 0
        Me.gpbSearchPattern1.Text = "検索項目１"
        '
        'pnlKessanShiwakeKbn
        '
        Me.pnlKessanShiwakeKbn.Controls.Add(Me.optKessanShiwakeKbn0)
        Me.pnlKessanShiwakeKbn.Controls.Add(Me.optKessanShiwakeKbn1)
        Me.pnlKessanShiwakeKbn.Controls.Add(Me.optKessanShiwakeKbn2)
        Me.pnlKessanShiwakeKbn.Location = New System.Drawing.Point(128, 72)
        Me.pnlKessanShiwakeKbn.Name = "pnlKessanShiwakeKbn"
        Me.pnlKessanShiwakeKbn.Size = New System.Drawing.Size(264, SeikyuKariKashiKbn)
        Me.pnlKessanShiwakeKbn.TabIndex = 10
        '
        'optKessanShiwakeKbn0
        '
        Me.optKessanShiwakeKbn0.Checked = True
        Me.optKessanShiwakeKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optKessanShiwakeKbn0.Name = "optKessanShiwakeKbn0"
        Me.optKessanShiwakeKbn0.Size = New System.Drawing.Size(56, SeikyuKariKashiKbn)
        Me.optKessanShiwakeKbn0.TabIndex = 2
        Me.optKessanShiwakeKbn0.TabStop = True
        Me.optKessanShiwakeKbn0.Text = "含む"
        '
        'optKessanShiwakeKbn1
        '
        Me.optKessanShiwakeKbn1.Location = New System.Drawing.Point(64, 0)
        Me.optKessanShiwakeKbn1.Name = "optKessanShiwakeKbn1"
        Me.optKessanShiwakeKbn1.Size = New System.Drawing.Size(80, SeikyuKariKashiKbn)
        Me.optKessanShiwakeKbn1.TabIndex = 1
        Me.optKessanShiwakeKbn1.Text = "含まない"
        '
        'optKessanShiwakeKbn2
        '
        Me.optKessanShiwakeKbn2.Location = New System.Drawing.Point(152, 0)
        Me.optKessanShiwakeKbn2.Name = "optKessanShiwakeKbn2"
        Me.optKessanShiwakeKbn2.Size = New System.Drawing.Size(112, SeikyuKariKashiKbn)
        Me.optKessanShiwakeKbn2.TabIndex = 0
        Me.optKessanShiwakeKbn2.Text = "決算仕訳のみ"
        '
        'uclFromKariKamokuHojo
        '
        Me.uclFromKariKamokuHojo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclFromKariKamokuHojo.HojoGuideData = Nothing
        Me.uclFromKariKamokuHojo.HojoModified = False
        Me.uclFromKariKamokuHojo.IsHiddenCodePlaceholder = False
        Me.uclFromKariKamokuHojo.IsHojoNullSearch = True
        Me.uclFromKariKamokuHojo.IsObeyUseSpaceHojo = False
        Me.uclFromKariKamokuHojo.KamokuGuideData = Nothing
        Me.uclFromKariKamokuHojo.KamokuModified = False
        Me.uclFromKariKamokuHojo.Location = New System.Drawing.Point(128, 24)
        Me.uclFromKariKamokuHojo.Name = "uclFromKariKamokuHojo"
        Me.uclFromKariKamokuHojo.Size = New System.Drawing.Size(96, SeikyuKariKashiKbn)
        Me.uclFromKariKamokuHojo.TabIndex = 1
        '
        'uclKessanShiwakeKbn
        '
        Me.uclKessanShiwakeKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKessanShiwakeKbn.Location = New System.Drawing.Point(BumonKariKashiKbn, 72)
        Me.uclKessanShiwakeKbn.Name = "uclKessanShiwakeKbn"
        Me.uclKessanShiwakeKbn.Size = New System.Drawing.Size(104, SeikyuKariKashiKbn)
        Me.uclKessanShiwakeKbn.TabIndex = 9
        Me.uclKessanShiwakeKbn.TabStop = False
        Me.uclKessanShiwakeKbn.Text = "決算仕訳"
        '
        'uclKashiKamokuHojo
        '
        Me.uclKashiKamokuHojo.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKashiKamokuHojo.Location = New System.Drawing.Point(BumonKariKashiKbn, 48)
        Me.uclKashiKamokuHojo.Name = "uclKashiKamokuHojo"
        Me.uclKashiKamokuHojo.Size = New System.Drawing.Size(104, SeikyuKariKashiKbn)
        Me.uclKashiKamokuHojo.TabIndex = 5
        Me.uclKashiKamokuHojo.TabStop = False
        Me.uclKashiKamokuHojo.Text = "貸方科目"
        '
        'uclKariKamokuHojo
        '
        Me.uclKariKamokuHojo.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKariKamokuHojo.Location = New System.Drawing.Point(BumonKariKashiKbn, 24)
        Me.uclKariKamokuHojo.Name = "uclKariKamokuHojo"
        Me.uclKariKamokuHojo.Size = New System.Drawing.Size(104, SeikyuKariKashiKbn)
        Me.uclKariKamokuHojo.TabIndex = 0
        Me.uclKariKamokuHojo.TabStop = False
        Me.uclKariKamokuHojo.Text = "借方科目"
        '
        'lblKariKamokuHojoFromTo
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblKariKamokuHojoFromTo.Appearance = Appearance31
        Me.lblKariKamokuHojoFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblKariKamokuHojoFromTo.Location = New System.Drawing.Point(224, 24)
        Me.lblKariKamokuHojoFromTo.Name = "lblKariKamokuHojoFromTo"
        Me.lblKariKamokuHojoFromTo.Size = New System.Drawing.Size(24, SeikyuKariKashiKbn)
        Me.lblKariKamokuHojoFromTo.TabIndex = 2
        Me.lblKariKamokuHojoFromTo.Text = "～"
        '
        'uclToKariKamokuHojo
        '
        Me.uclToKariKamokuHojo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclToKariKamokuHojo.HojoGuideData = Nothing
        Me.uclToKariKamokuHojo.HojoModified = False
        Me.uclToKariKamokuHojo.IsObeyUseSpaceHojo = False
        Me.uclToKariKamokuHojo.KamokuGuideData = Nothing
        Me.uclToKariKamokuHojo.KamokuModified = False
        Me.uclToKariKamokuHojo.Location = New System.Drawing.Point(248, 24)
        Me.uclToKariKamokuHojo.Name = "uclToKariKamokuHojo"
        Me.uclToKariKamokuHojo.Size = New System.Drawing.Size(96, SeikyuKariKashiKbn)
        Me.uclToKariKamokuHojo.TabIndex = 3
        '
        'uclFromKashiKamokuHojo
        '
        Me.uclFromKashiKamokuHojo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclFromKashiKamokuHojo.HojoGuideData = Nothing
        Me.uclFromKashiKamokuHojo.HojoModified = False
        Me.uclFromKashiKamokuHojo.IsHiddenCodePlaceholder = False
        Me.uclFromKashiKamokuHojo.IsHojoNullSearch = True
        Me.uclFromKashiKamokuHojo.IsObeyUseSpaceHojo = False
        Me.uclFromKashiKamokuHojo.KamokuGuideData = Nothing
        Me.uclFromKashiKamokuHojo.KamokuModified = False
        Me.uclFromKashiKamokuHojo.Location = New System.Drawing.Point(128, 48)
        Me.uclFromKashiKamokuHojo.Name = "uclFromKashiKamokuHojo"
        Me.uclFromKashiKamokuHojo.Size = New System.Drawing.Size(96, SeikyuKariKashiKbn)
        Me.uclFromKashiKamokuHojo.TabIndex = 6
        '
        'lblKashiKamokuHojoFromTo
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblKashiKamokuHojoFromTo.Appearance = Appearance32
        Me.lblKashiKamokuHojoFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblKashiKamokuHojoFromTo.Location = New System.Drawing.Point(224, 48)
        Me.lblKashiKamokuHojoFromTo.Name = "lblKashiKamokuHojoFromTo"
        Me.lblKashiKamokuHojoFromTo.Size = New System.Drawing.Size(24, SeikyuKariKashiKbn)
        Me.lblKashiKamokuHojoFromTo.TabIndex = 7
        Me.lblKashiKamokuHojoFromTo.Text = "～"
        '
        'uclToKashiKamokuHojo
        '
        Me.uclToKashiKamokuHojo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclToKashiKamokuHojo.HojoGuideData = Nothing
        Me.uclToKashiKamokuHojo.HojoModified = False
        Me.uclToKashiKamokuHojo.IsObeyUseSpaceHojo = False
        Me.uclToKashiKamokuHojo.KamokuGuideData = Nothing
        Me.uclToKashiKamokuHojo.KamokuModified = False
        Me.uclToKashiKamokuHojo.Location = New System.Drawing.Point(248, 48)
        Me.uclToKashiKamokuHojo.Name = "uclToKashiKamokuHojo"
        Me.uclToKashiKamokuHojo.Size = New System.Drawing.Size(96, SeikyuKariKashiKbn)
        Me.uclToKashiKamokuHojo.TabIndex = 8
        '
        'pnlKariRonriKbn
        '
        Me.pnlKariRonriKbn.Controls.Add(Me.optKariRonriKbn0)
        Me.pnlKariRonriKbn.Controls.Add(Me.optKariRonriKbn1)
        Me.pnlKariRonriKbn.Location = New System.Drawing.Point(360, 24)
        Me.pnlKariRonriKbn.Name = "pnlKariRonriKbn"
        Me.pnlKariRonriKbn.Size = New System.Drawing.Size(118, SeikyuKariKashiKbn)
        Me.pnlKariRonriKbn.TabIndex = 4
        '
        'optKariRonriKbn0
        '
        Me.optKariRonriKbn0.Checked = True
        Me.optKariRonriKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optKariRonriKbn0.Name = "optKariRonriKbn0"
        Me.optKariRonriKbn0.Size = New System.Drawing.Size(56, SeikyuKariKashiKbn)
        Me.optKariRonriKbn0.TabIndex = 0
        Me.optKariRonriKbn0.TabStop = True
        Me.optKariRonriKbn0.Text = "又は"
        '
        'optKariRonriKbn1
        '
        Me.optKariRonriKbn1.Location = New System.Drawing.Point(64, 0)
        Me.optKariRonriKbn1.Name = "optKariRonriKbn1"
        Me.optKariRonriKbn1.Size = New System.Drawing.Size(51, SeikyuKariKashiKbn)
        Me.optKariRonriKbn1.TabIndex = 1
        Me.optKariRonriKbn1.Text = "且つ"
        '
        'gpbSearchPattern3
        '
        Me.gpbSearchPattern3.Controls.Add(Me.uclKakuninMark)
        Me.gpbSearchPattern3.Controls.Add(Me.pnlNaibuTorihikiKbn)
        Me.gpbSearchPattern3.Controls.Add(Me.uclNaibuTorihikiKbn)
        Me.gpbSearchPattern3.Controls.Add(Me.uclFusen)
        Me.gpbSearchPattern3.Controls.Add(Me.uclKakunin)
        Me.gpbSearchPattern3.Controls.Add(Me.uclNarrowFusen)
        Me.gpbSearchPattern3.Controls.Add(Me.pnlDeleteKbn)
        Me.gpbSearchPattern3.Controls.Add(Me.uclDeleteKbn)
        Me.gpbSearchPattern3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbSearchPattern3.HeaderAppearance = Appearance1
        Me.gpbSearchPattern3.Location = New System.Drawing.Point(536, 8)
        Me.gpbSearchPattern3.Name = "gpbSearchPattern3"
        Me.gpbSearchPattern3.Size = New System.Drawing.Size(466, 152)
        Me.gpbSearchPattern3.TabIndex = 2
        Me.gpbSearchPattern3.Text = "検索項目３"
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
        Me.uclKakuninMark.Size = New System.Drawing.Size(56, SeikyuKariKashiKbn)
        Me.uclKakuninMark.TabIndex = 1
        '
        'pnlNaibuTorihikiKbn
        '
        Me.pnlNaibuTorihikiKbn.Controls.Add(Me.optNaibuTorihikiKbn0)
        Me.pnlNaibuTorihikiKbn.Controls.Add(Me.optNaibuTorihikiKbn1)
        Me.pnlNaibuTorihikiKbn.Controls.Add(Me.optNaibuTorihikiKbn2)
        Me.pnlNaibuTorihikiKbn.Location = New System.Drawing.Point(104, 96)
        Me.pnlNaibuTorihikiKbn.Name = "pnlNaibuTorihikiKbn"
        Me.pnlNaibuTorihikiKbn.Size = New System.Drawing.Size(264, SeikyuKariKashiKbn)
        Me.pnlNaibuTorihikiKbn.TabIndex = 5
        '
        'optNaibuTorihikiKbn0
        '
        Me.optNaibuTorihikiKbn0.Checked = True
        Me.optNaibuTorihikiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optNaibuTorihikiKbn0.Name = "optNaibuTorihikiKbn0"
        Me.optNaibuTorihikiKbn0.Size = New System.Drawing.Size(56, SeikyuKariKashiKbn)
        Me.optNaibuTorihikiKbn0.TabIndex = 0
        Me.optNaibuTorihikiKbn0.TabStop = True
        Me.optNaibuTorihikiKbn0.Text = "含む"
        '
        'optNaibuTorihikiKbn1
        '
        Me.optNaibuTorihikiKbn1.Location = New System.Drawing.Point(64, 0)
        Me.optNaibuTorihikiKbn1.Name = "optNaibuTorihikiKbn1"
        Me.optNaibuTorihikiKbn1.Size = New System.Drawing.Size(80, SeikyuKariKashiKbn)
        Me.optNaibuTorihikiKbn1.TabIndex = 1
        Me.optNaibuTorihikiKbn1.Text = "含まない"
        '
        'optNaibuTorihikiKbn2
        '
        Me.optNaibuTorihikiKbn2.Location = New System.Drawing.Point(152, 0)
        Me.optNaibuTorihikiKbn2.Name = "optNaibuTorihikiKbn2"
        Me.optNaibuTorihikiKbn2.Size = New System.Drawing.Size(112, SeikyuKariKashiKbn)
        Me.optNaibuTorihikiKbn2.TabIndex = 2
        Me.optNaibuTorihikiKbn2.Text = "内部取引のみ"
        '
        'uclNaibuTorihikiKbn
        '
        Me.uclNaibuTorihikiKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclNaibuTorihikiKbn.Location = New System.Drawing.Point(BumonKariKashiKbn, 96)
        Me.uclNaibuTorihikiKbn.Name = "uclNaibuTorihikiKbn"
        Me.uclNaibuTorihikiKbn.Size = New System.Drawing.Size(80, SeikyuKariKashiKbn)
        Me.uclNaibuTorihikiKbn.TabIndex = 4
        Me.uclNaibuTorihikiKbn.TabStop = False
        Me.uclNaibuTorihikiKbn.Text = "内部取引"
        '
        'uclFusen
        '
        Me.uclFusen.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFusen.Location = New System.Drawing.Point(BumonKariKashiKbn, 48)
        Me.uclFusen.Name = "uclFusen"
        Me.uclFusen.Size = New System.Drawing.Size(80, SeikyuKariKashiKbn)
        Me.uclFusen.TabIndex = 2
        Me.uclFusen.TabStop = False
        Me.uclFusen.Text = "付箋紙"
        '
        'uclKakunin
        '
        Me.uclKakunin.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKakunin.Location = New System.Drawing.Point(BumonKariKashiKbn, 24)
        Me.uclKakunin.Name = "uclKakunin"
        Me.uclKakunin.Size = New System.Drawing.Size(80, SeikyuKariKashiKbn)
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
        Me.pnlDeleteKbn.Size = New System.Drawing.Size(264, SeikyuKariKashiKbn)
        Me.pnlDeleteKbn.TabIndex = 7
        '
        'optDeleteKbn1
        '
        Me.optDeleteKbn1.Checked = True
        Me.optDeleteKbn1.Location = New System.Drawing.Point(0, 0)
        Me.optDeleteKbn1.Name = "optDeleteKbn1"
        Me.optDeleteKbn1.Size = New System.Drawing.Size(56, SeikyuKariKashiKbn)
        Me.optDeleteKbn1.TabIndex = 0
        Me.optDeleteKbn1.TabStop = True
        Me.optDeleteKbn1.Text = "含む"
        '
        'optDeleteKbn0
        '
        Me.optDeleteKbn0.Location = New System.Drawing.Point(64, 0)
        Me.optDeleteKbn0.Name = "optDeleteKbn0"
        Me.optDeleteKbn0.Size = New System.Drawing.Size(80, SeikyuKariKashiKbn)
        Me.optDeleteKbn0.TabIndex = 1
        Me.optDeleteKbn0.Text = "含まない"
        '
        'optDeleteKbn2
        '
        Me.optDeleteKbn2.Location = New System.Drawing.Point(152, 0)
        Me.optDeleteKbn2.Name = "optDeleteKbn2"
        Me.optDeleteKbn2.Size = New System.Drawing.Size(112, SeikyuKariKashiKbn)
        Me.optDeleteKbn2.TabIndex = 2
        Me.optDeleteKbn2.Text = "削除仕訳のみ"
        '
        'uclDeleteKbn
        '
        Me.uclDeleteKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclDeleteKbn.Location = New System.Drawing.Point(BumonKariKashiKbn, 120)
        Me.uclDeleteKbn.Name = "uclDeleteKbn"
        Me.uclDeleteKbn.Size = New System.Drawing.Size(80, SeikyuKariKashiKbn)
        Me.uclDeleteKbn.TabIndex = 6
        Me.uclDeleteKbn.TabStop = False
        Me.uclDeleteKbn.Text = "削除仕訳"
        '
        'txtSearchPatternName
        '
        Me.txtSearchPatternName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSearchPatternName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtSearchPatternName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSearchPatternName.Location = New System.Drawing.Point(122, InputMatchKbn)
        Me.txtSearchPatternName.MaxLength = 40
        Me.txtSearchPatternName.Name = "txtSearchPatternName"
        Me.txtSearchPatternName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSearchPatternName.Size = New System.Drawing.Size(328, SeikyuKariKashiKbn)
        Me.txtSearchPatternName.TabIndex = 2
        '
        'uclSearchPatternName
        '
        Me.uclSearchPatternName.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchPatternName.Location = New System.Drawing.Point(BumonKariKashiKbn, InputMatchKbn)
        Me.uclSearchPatternName.Name = "uclSearchPatternName"
        Me.uclSearchPatternName.Size = New System.Drawing.Size(104, SeikyuKariKashiKbn)
        Me.uclSearchPatternName.TabIndex = 1
        Me.uclSearchPatternName.TabStop = False
        Me.uclSearchPatternName.Text = "検索パターン名"
        '
        'pnlBaseUserArea
        '
        Me.pnlBaseUserArea.Controls.Add(Me.cboSearchPatternName)
        Me.pnlBaseUserArea.Controls.Add(Me.uclSearchPattern)
        Me.pnlBaseUserArea.Controls.Add(Me.txtSearchPatternName)
        Me.pnlBaseUserArea.Controls.Add(Me.uclSearchPatternName)
        Me.pnlBaseUserArea.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlBaseUserArea.Location = New System.Drawing.Point(0, 36)
        Me.pnlBaseUserArea.Name = "pnlBaseUserArea"
        Me.pnlBaseUserArea.Size = New System.Drawing.Size(1016, 36)
        Me.pnlBaseUserArea.TabIndex = 1
        '
        'cboSearchPatternName
        '
        Me.cboSearchPatternName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Blue
        Me.cboSearchPatternName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSearchPatternName.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboSearchPatternName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboSearchPatternName.Location = New System.Drawing.Point(712, InputMatchKbn)
        Me.cboSearchPatternName.MenuCenterEnabled = True
        Me.cboSearchPatternName.MenuLeftEnabled = True
        Me.cboSearchPatternName.MenuRightEnabled = True
        Me.cboSearchPatternName.Name = "cboSearchPatternName"
        Me.cboSearchPatternName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboSearchPatternName.Size = New System.Drawing.Size(130, SeikyuKariKashiKbn)
        Me.cboSearchPatternName.TabIndex = 0
        Me.cboSearchPatternName.Value = ""
        '
        'uclSearchPattern
        '
        Me.uclSearchPattern.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchPattern.Location = New System.Drawing.Point(592, InputMatchKbn)
        Me.uclSearchPattern.Name = "uclSearchPattern"
        Me.uclSearchPattern.Size = New System.Drawing.Size(112, SeikyuKariKashiKbn)
        Me.uclSearchPattern.TabIndex = 3
        Me.uclSearchPattern.TabStop = False
        Me.uclSearchPattern.Text = "検索パターン"
        '
        'frmZaiKcShiwakeErrorSearchPatternSettei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, InputMatchKbn)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlBaseInput)
        Me.Controls.Add(Me.pnlBaseUserArea)
        Me.Name = "frmZaiKcShiwakeErrorSearchPatternSettei"
        Me.Text = "仕訳エラー検索パターン設定"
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
        CType(Me.gpbSort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSort.ResumeLayout(False)
        Me.pnlSortNumberKbn.ResumeLayout(False)
        CType(Me.gpbSearchPattern2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSearchPattern2.ResumeLayout(False)
        CType(Me.txtFromDenpyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtToDenpyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInputKbn.ResumeLayout(False)
        Me.pnlZeikomiSanmanKbn.ResumeLayout(False)
        Me.pnlTekiyoRonriKbn.ResumeLayout(False)
        CType(Me.gpbSearchPattern1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSearchPattern1.ResumeLayout(False)
        Me.pnlKessanShiwakeKbn.ResumeLayout(False)
        Me.pnlKariRonriKbn.ResumeLayout(False)
        CType(Me.gpbSearchPattern3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSearchPattern3.ResumeLayout(False)
        Me.pnlNaibuTorihikiKbn.ResumeLayout(False)
        Me.pnlDeleteKbn.ResumeLayout(False)
        CType(Me.txtSearchPatternName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBaseUserArea.ResumeLayout(False)
        CType(Me.cboSearchPatternName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
