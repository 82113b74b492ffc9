Partial Class frmZaiFwDetailedSlipSearch
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFwDetailedSlipSearch))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpbSearch1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.uclSeikyuKbn = New ZaiFwSeikyuKbnComboEditor()
        Me.uclKazeiKbnTo = New ZaiFwKazeiKbnTextEditor()
        Me.uclKazeiKbnFrom = New ZaiFwKazeiKbnTextEditor()
        Me.uclZeiritsuKbn = New ZaiFwZeiRitsuKbnComboEditor()
        Me.uclBumonCodeTo = New ZaiFwBumonIDTextEditor()
        Me.uclBumonCodeFrom = New ZaiFwBumonIDTextEditor()
        Me.cboSeikyuMatchKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.cboKazeiMatchKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.cboZeiritsuMatchKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.cboInputMatchKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.JalnorexLabel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLabel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexPictureBox1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        Me.ZaiFwEqualLayoutWithColon9 = New ZaiFwEqualLayoutWithColon()
        Me.ZaiFwEqualLayoutWithColon8 = New ZaiFwEqualLayoutWithColon()
        Me.ZaiFwEqualLayoutWithColon7 = New ZaiFwEqualLayoutWithColon()
        Me.ZaiFwEqualLayoutWithColon6 = New ZaiFwEqualLayoutWithColon()
        Me.ZaiFwEqualLayoutWithColon5 = New ZaiFwEqualLayoutWithColon()
        Me.ZaiFwEqualLayoutWithColon4 = New ZaiFwEqualLayoutWithColon()
        Me.ZaiFwEqualLayoutWithColon3 = New ZaiFwEqualLayoutWithColon()
        Me.ZaiFwEqualLayoutWithColon2 = New ZaiFwEqualLayoutWithColon()
        Me.ZaiFwEqualLayoutWithColon1 = New ZaiFwEqualLayoutWithColon()
        Me.cboZeiritsuKariKashiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.cboInputKariKashiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.cboBumonKariKashiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.JalnorexLabel4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLabel3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLabel38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexPanel3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optTekiyoRonriKbnAnd = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTekiyoRonriKbnOr = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.txtDenpyoNumberTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLabel48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtDenpyoNumberFrom = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtTekiyo3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtTekiyo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtKingakuTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLabel23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKingakuFrom = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtTekiyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.JalnorexLabel14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexPanel8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optSearchZeikomiKbn4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchZeikomiKbn3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchZeikomiKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchZeikomiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchZeikomiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.JalnorexPanel9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optInputKbnNonSetting = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optInputKbnZeikomi = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optInputKbnZeinuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optInputKbnZeigai = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.cboKazeiKariKashiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.cboSeikyuKariKashiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.gpbSearch2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.uclKakuninMark = New ZaiFwKakuninMarkComboEditor()
        Me.uclNarrowFusen = New ZaiFwNarrowClipNote()
        Me.ZaiFwEqualLayoutWithColon13 = New ZaiFwEqualLayoutWithColon()
        Me.ZaiFwEqualLayoutWithColon12 = New ZaiFwEqualLayoutWithColon()
        Me.ZaiFwEqualLayoutWithColon11 = New ZaiFwEqualLayoutWithColon()
        Me.ZaiFwEqualLayoutWithColon10 = New ZaiFwEqualLayoutWithColon()
        Me.JalnorexPanel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optDeleteKbnOnly = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optDeleteKbnNashi = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optDeleteKbnFukumu = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.JalnorexPanel7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optNaibuTorihikiOnly = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNaibuTorihikiNashi = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNaibuTorihikiFukumu = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnCancel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.gpbTokurei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.cmbTokurei = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.uclTokurei = New ZaiFwEqualLayoutWithColon()
        CType(Me.gpbSearch1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSearch1.SuspendLayout()
        CType(Me.cboSeikyuMatchKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKazeiMatchKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboZeiritsuMatchKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboInputMatchKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboZeiritsuKariKashiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboInputKariKashiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBumonKariKashiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JalnorexPanel3.SuspendLayout()
        CType(Me.txtDenpyoNumberTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDenpyoNumberFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTekiyo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTekiyo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingakuTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingakuFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTekiyo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JalnorexPanel8.SuspendLayout()
        Me.JalnorexPanel9.SuspendLayout()
        CType(Me.cboKazeiKariKashiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSeikyuKariKashiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbSearch2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSearch2.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.JalnorexPanel7.SuspendLayout()
        CType(Me.gpbTokurei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTokurei.SuspendLayout()
        CType(Me.cmbTokurei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbSearch1
        '
        Me.gpbSearch1.Controls.Add(Me.uclSeikyuKbn)
        Me.gpbSearch1.Controls.Add(Me.uclKazeiKbnTo)
        Me.gpbSearch1.Controls.Add(Me.uclKazeiKbnFrom)
        Me.gpbSearch1.Controls.Add(Me.uclZeiritsuKbn)
        Me.gpbSearch1.Controls.Add(Me.uclBumonCodeTo)
        Me.gpbSearch1.Controls.Add(Me.uclBumonCodeFrom)
        Me.gpbSearch1.Controls.Add(Me.cboSeikyuMatchKbn)
        Me.gpbSearch1.Controls.Add(Me.cboKazeiMatchKbn)
        Me.gpbSearch1.Controls.Add(Me.cboZeiritsuMatchKbn)
        Me.gpbSearch1.Controls.Add(Me.cboInputMatchKbn)
        Me.gpbSearch1.Controls.Add(Me.JalnorexLabel2)
        Me.gpbSearch1.Controls.Add(Me.JalnorexLabel1)
        Me.gpbSearch1.Controls.Add(Me.JalnorexPictureBox1)
        Me.gpbSearch1.Controls.Add(Me.ZaiFwEqualLayoutWithColon9)
        Me.gpbSearch1.Controls.Add(Me.ZaiFwEqualLayoutWithColon8)
        Me.gpbSearch1.Controls.Add(Me.ZaiFwEqualLayoutWithColon7)
        Me.gpbSearch1.Controls.Add(Me.ZaiFwEqualLayoutWithColon6)
        Me.gpbSearch1.Controls.Add(Me.ZaiFwEqualLayoutWithColon5)
        Me.gpbSearch1.Controls.Add(Me.ZaiFwEqualLayoutWithColon4)
        Me.gpbSearch1.Controls.Add(Me.ZaiFwEqualLayoutWithColon3)
        Me.gpbSearch1.Controls.Add(Me.ZaiFwEqualLayoutWithColon2)
        Me.gpbSearch1.Controls.Add(Me.ZaiFwEqualLayoutWithColon1)
        Me.gpbSearch1.Controls.Add(Me.cboZeiritsuKariKashiKbn)
        Me.gpbSearch1.Controls.Add(Me.cboInputKariKashiKbn)
        Me.gpbSearch1.Controls.Add(Me.cboBumonKariKashiKbn)
        Me.gpbSearch1.Controls.Add(Me.JalnorexLabel4)
        Me.gpbSearch1.Controls.Add(Me.JalnorexLabel3)
        Me.gpbSearch1.Controls.Add(Me.JalnorexLabel38)
        Me.gpbSearch1.Controls.Add(Me.JalnorexPanel3)
        Me.gpbSearch1.Controls.Add(Me.txtDenpyoNumberTo)
        Me.gpbSearch1.Controls.Add(Me.JalnorexLabel48)
        Me.gpbSearch1.Controls.Add(Me.txtDenpyoNumberFrom)
        Me.gpbSearch1.Controls.Add(Me.txtTekiyo3)
        Me.gpbSearch1.Controls.Add(Me.txtTekiyo2)
        Me.gpbSearch1.Controls.Add(Me.txtKingakuTo)
        Me.gpbSearch1.Controls.Add(Me.JalnorexLabel23)
        Me.gpbSearch1.Controls.Add(Me.txtKingakuFrom)
        Me.gpbSearch1.Controls.Add(Me.txtTekiyo1)
        Me.gpbSearch1.Controls.Add(Me.JalnorexLabel14)
        Me.gpbSearch1.Controls.Add(Me.JalnorexPanel8)
        Me.gpbSearch1.Controls.Add(Me.JalnorexPanel9)
        Me.gpbSearch1.Controls.Add(Me.cboKazeiKariKashiKbn)
        Me.gpbSearch1.Controls.Add(Me.cboSeikyuKariKashiKbn)
        Me.gpbSearch1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbSearch1.HeaderAppearance = Appearance1
        Me.gpbSearch1.Location = New System.Drawing.Point(12, 16)
        Me.gpbSearch1.Name = "gpbSearch1"
        Me.gpbSearch1.Size = New System.Drawing.Size(610, 313)
        Me.gpbSearch1.TabIndex = 0
        Me.gpbSearch1.Text = "詳細検索条件１"
        '
        'uclSeikyuKbn
        '
        Me.uclSeikyuKbn.IsMaster = True
        Me.uclSeikyuKbn.Location = New System.Drawing.Point(292, 240)
        Me.uclSeikyuKbn.Modified = False
        Me.uclSeikyuKbn.Name = "uclSeikyuKbn"
        Me.uclSeikyuKbn.SelectedItem = Nothing
        Me.uclSeikyuKbn.SelectedText = Nothing
        Me.uclSeikyuKbn.Size = New System.Drawing.Size(83, 20)
        Me.uclSeikyuKbn.TabIndex = 23
        Me.uclSeikyuKbn.TargetDate = New Date(0L)
        '
        'uclKazeiKbnTo
        '
        Me.uclKazeiKbnTo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uclKazeiKbnTo.GuideData = Nothing
        Me.uclKazeiKbnTo.GuideType = "0"
        Me.uclKazeiKbnTo.KazeiType = "0"
        Me.uclKazeiKbnTo.Location = New System.Drawing.Point(340, 216)
        Me.uclKazeiKbnTo.Modified = False
        Me.uclKazeiKbnTo.Name = "uclKazeiKbnTo"
        Me.uclKazeiKbnTo.Size = New System.Drawing.Size(24, 20)
        Me.uclKazeiKbnTo.TabIndex = 20
        Me.uclKazeiKbnTo.Value = Nothing
        '
        'uclKazeiKbnFrom
        '
        Me.uclKazeiKbnFrom.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uclKazeiKbnFrom.GuideData = Nothing
        Me.uclKazeiKbnFrom.GuideType = "0"
        Me.uclKazeiKbnFrom.KazeiType = "0"
        Me.uclKazeiKbnFrom.Location = New System.Drawing.Point(292, 216)
        Me.uclKazeiKbnFrom.Modified = False
        Me.uclKazeiKbnFrom.Name = "uclKazeiKbnFrom"
        Me.uclKazeiKbnFrom.Size = New System.Drawing.Size(24, 20)
        Me.uclKazeiKbnFrom.TabIndex = 19
        Me.uclKazeiKbnFrom.Value = Nothing
        '
        'uclZeiritsuKbn
        '
        Me.uclZeiritsuKbn.ForcedUseZeiritsuKbn = CType(resources.GetObject("uclZeiritsuKbn.ForcedUseZeiritsuKbn"), System.Collections.Generic.List(Of String))
        Me.uclZeiritsuKbn.Location = New System.Drawing.Point(292, 192)
        Me.uclZeiritsuKbn.Modified = False
        Me.uclZeiritsuKbn.Name = "uclZeiritsuKbn"
        Me.uclZeiritsuKbn.SelectedItem = Nothing
        Me.uclZeiritsuKbn.Size = New System.Drawing.Size(105, 20)
        Me.uclZeiritsuKbn.TabIndex = 16
        Me.uclZeiritsuKbn.ValidDate = New Date(0L)
        '
        'uclBumonCodeTo
        '
        Me.uclBumonCodeTo.BumonLevel = 0
        Me.uclBumonCodeTo.GuideData = Nothing
        Me.uclBumonCodeTo.IsHasseiBumon = False
        Me.uclBumonCodeTo.IsKyotsuhiBumon = False
        Me.uclBumonCodeTo.IsNinniShukeisaki = False
        Me.uclBumonCodeTo.Location = New System.Drawing.Point(296, 144)
        Me.uclBumonCodeTo.MessageID = "Zai_Err_BumonProjectCode"
        Me.uclBumonCodeTo.Modified = False
        Me.uclBumonCodeTo.Name = "uclBumonCodeTo"
        Me.uclBumonCodeTo.Size = New System.Drawing.Size(40, 20)
        Me.uclBumonCodeTo.TabIndex = 10
        '
        'uclBumonCodeFrom
        '
        Me.uclBumonCodeFrom.BumonLevel = 0
        Me.uclBumonCodeFrom.GuideData = Nothing
        Me.uclBumonCodeFrom.IsHasseiBumon = False
        Me.uclBumonCodeFrom.IsHiddenCodePlaceholder = False
        Me.uclBumonCodeFrom.IsKyotsuhiBumon = False
        Me.uclBumonCodeFrom.IsNinniShukeisaki = False
        Me.uclBumonCodeFrom.IsNullSearch = True
        Me.uclBumonCodeFrom.Location = New System.Drawing.Point(232, 144)
        Me.uclBumonCodeFrom.MessageID = "Zai_Err_BumonProjectCode"
        Me.uclBumonCodeFrom.Modified = False
        Me.uclBumonCodeFrom.Name = "uclBumonCodeFrom"
        Me.uclBumonCodeFrom.Size = New System.Drawing.Size(40, 20)
        Me.uclBumonCodeFrom.TabIndex = 9
        '
        'cboSeikyuMatchKbn
        '
        Me.cboSeikyuMatchKbn.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboSeikyuMatchKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSeikyuMatchKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboSeikyuMatchKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "一致", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "以外", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboSeikyuMatchKbn.Location = New System.Drawing.Point(232, 240)
        Me.cboSeikyuMatchKbn.Name = "cboSeikyuMatchKbn"
        Me.cboSeikyuMatchKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboSeikyuMatchKbn.Size = New System.Drawing.Size(56, 20)
        Me.cboSeikyuMatchKbn.TabIndex = 22
        Me.cboSeikyuMatchKbn.Value = ""
        '
        'cboKazeiMatchKbn
        '
        Me.cboKazeiMatchKbn.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboKazeiMatchKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKazeiMatchKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKazeiMatchKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "一致", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "以外", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKazeiMatchKbn.Location = New System.Drawing.Point(232, 216)
        Me.cboKazeiMatchKbn.Name = "cboKazeiMatchKbn"
        Me.cboKazeiMatchKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboKazeiMatchKbn.Size = New System.Drawing.Size(56, 20)
        Me.cboKazeiMatchKbn.TabIndex = 18
        Me.cboKazeiMatchKbn.Value = ""
        '
        'cboZeiritsuMatchKbn
        '
        Me.cboZeiritsuMatchKbn.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboZeiritsuMatchKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZeiritsuMatchKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboZeiritsuMatchKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "一致", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "以外", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboZeiritsuMatchKbn.Location = New System.Drawing.Point(232, 192)
        Me.cboZeiritsuMatchKbn.Name = "cboZeiritsuMatchKbn"
        Me.cboZeiritsuMatchKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboZeiritsuMatchKbn.Size = New System.Drawing.Size(56, 20)
        Me.cboZeiritsuMatchKbn.TabIndex = 15
        Me.cboZeiritsuMatchKbn.Value = ""
        '
        'cboInputMatchKbn
        '
        Me.cboInputMatchKbn.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboInputMatchKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboInputMatchKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboInputMatchKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "一致", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "以外", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboInputMatchKbn.Location = New System.Drawing.Point(232, 168)
        Me.cboInputMatchKbn.Name = "cboInputMatchKbn"
        Me.cboInputMatchKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboInputMatchKbn.Size = New System.Drawing.Size(56, 20)
        Me.cboInputMatchKbn.TabIndex = 12
        Me.cboInputMatchKbn.Value = ""
        '
        'JalnorexLabel2
        '
        Me.JalnorexLabel2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel2.Location = New System.Drawing.Point(400, 52)
        Me.JalnorexLabel2.Name = "JalnorexLabel2"
        Me.JalnorexLabel2.Size = New System.Drawing.Size(19, 14)
        Me.JalnorexLabel2.TabIndex = 178
        Me.JalnorexLabel2.Text = "円"
        '
        'JalnorexLabel1
        '
        Me.JalnorexLabel1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel1.Location = New System.Drawing.Point(232, 52)
        Me.JalnorexLabel1.Name = "JalnorexLabel1"
        Me.JalnorexLabel1.Size = New System.Drawing.Size(19, 14)
        Me.JalnorexLabel1.TabIndex = 177
        Me.JalnorexLabel1.Text = "円"
        '
        'JalnorexPictureBox1
        '
        Me.JalnorexPictureBox1.BorderShadowColor = System.Drawing.Color.Empty
        Me.JalnorexPictureBox1.Image = resources.GetObject("JalnorexPictureBox1.Image")
        Me.JalnorexPictureBox1.Location = New System.Drawing.Point(404, 72)
        Me.JalnorexPictureBox1.Name = "JalnorexPictureBox1"
        Me.JalnorexPictureBox1.Size = New System.Drawing.Size(16, 68)
        Me.JalnorexPictureBox1.TabIndex = 176
        '
        'ZaiFwEqualLayoutWithColon9
        '
        Me.ZaiFwEqualLayoutWithColon9.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZaiFwEqualLayoutWithColon9.Location = New System.Drawing.Point(12, 268)
        Me.ZaiFwEqualLayoutWithColon9.Name = "ZaiFwEqualLayoutWithColon9"
        Me.ZaiFwEqualLayoutWithColon9.Size = New System.Drawing.Size(180, 16)
        Me.ZaiFwEqualLayoutWithColon9.TabIndex = 175
        Me.ZaiFwEqualLayoutWithColon9.TabStop = False
        Me.ZaiFwEqualLayoutWithColon9.Text = "税込み金額の伝票検索"
        '
        'ZaiFwEqualLayoutWithColon8
        '
        Me.ZaiFwEqualLayoutWithColon8.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZaiFwEqualLayoutWithColon8.Location = New System.Drawing.Point(12, 244)
        Me.ZaiFwEqualLayoutWithColon8.Name = "ZaiFwEqualLayoutWithColon8"
        Me.ZaiFwEqualLayoutWithColon8.Size = New System.Drawing.Size(88, 16)
        Me.ZaiFwEqualLayoutWithColon8.TabIndex = 174
        Me.ZaiFwEqualLayoutWithColon8.TabStop = False
        Me.ZaiFwEqualLayoutWithColon8.Text = "請求区分"
        '
        'ZaiFwEqualLayoutWithColon7
        '
        Me.ZaiFwEqualLayoutWithColon7.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZaiFwEqualLayoutWithColon7.Location = New System.Drawing.Point(12, 220)
        Me.ZaiFwEqualLayoutWithColon7.Name = "ZaiFwEqualLayoutWithColon7"
        Me.ZaiFwEqualLayoutWithColon7.Size = New System.Drawing.Size(88, 16)
        Me.ZaiFwEqualLayoutWithColon7.TabIndex = 173
        Me.ZaiFwEqualLayoutWithColon7.TabStop = False
        Me.ZaiFwEqualLayoutWithColon7.Text = "課税区分"
        '
        'ZaiFwEqualLayoutWithColon6
        '
        Me.ZaiFwEqualLayoutWithColon6.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZaiFwEqualLayoutWithColon6.Location = New System.Drawing.Point(12, 196)
        Me.ZaiFwEqualLayoutWithColon6.Name = "ZaiFwEqualLayoutWithColon6"
        Me.ZaiFwEqualLayoutWithColon6.Size = New System.Drawing.Size(88, 16)
        Me.ZaiFwEqualLayoutWithColon6.TabIndex = 172
        Me.ZaiFwEqualLayoutWithColon6.TabStop = False
        Me.ZaiFwEqualLayoutWithColon6.Text = "税率区分"
        '
        'ZaiFwEqualLayoutWithColon5
        '
        Me.ZaiFwEqualLayoutWithColon5.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZaiFwEqualLayoutWithColon5.Location = New System.Drawing.Point(12, 172)
        Me.ZaiFwEqualLayoutWithColon5.Name = "ZaiFwEqualLayoutWithColon5"
        Me.ZaiFwEqualLayoutWithColon5.Size = New System.Drawing.Size(88, 16)
        Me.ZaiFwEqualLayoutWithColon5.TabIndex = 171
        Me.ZaiFwEqualLayoutWithColon5.TabStop = False
        Me.ZaiFwEqualLayoutWithColon5.Text = "入力区分"
        '
        'ZaiFwEqualLayoutWithColon4
        '
        Me.ZaiFwEqualLayoutWithColon4.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZaiFwEqualLayoutWithColon4.Location = New System.Drawing.Point(12, 148)
        Me.ZaiFwEqualLayoutWithColon4.Name = "ZaiFwEqualLayoutWithColon4"
        Me.ZaiFwEqualLayoutWithColon4.Size = New System.Drawing.Size(88, 16)
        Me.ZaiFwEqualLayoutWithColon4.TabIndex = 170
        Me.ZaiFwEqualLayoutWithColon4.TabStop = False
        Me.ZaiFwEqualLayoutWithColon4.Text = "部門"
        '
        'ZaiFwEqualLayoutWithColon3
        '
        Me.ZaiFwEqualLayoutWithColon3.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZaiFwEqualLayoutWithColon3.Location = New System.Drawing.Point(12, 76)
        Me.ZaiFwEqualLayoutWithColon3.Name = "ZaiFwEqualLayoutWithColon3"
        Me.ZaiFwEqualLayoutWithColon3.Size = New System.Drawing.Size(88, 16)
        Me.ZaiFwEqualLayoutWithColon3.TabIndex = 169
        Me.ZaiFwEqualLayoutWithColon3.TabStop = False
        Me.ZaiFwEqualLayoutWithColon3.Text = "摘要"
        '
        'ZaiFwEqualLayoutWithColon2
        '
        Me.ZaiFwEqualLayoutWithColon2.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZaiFwEqualLayoutWithColon2.Location = New System.Drawing.Point(12, 52)
        Me.ZaiFwEqualLayoutWithColon2.Name = "ZaiFwEqualLayoutWithColon2"
        Me.ZaiFwEqualLayoutWithColon2.Size = New System.Drawing.Size(88, 16)
        Me.ZaiFwEqualLayoutWithColon2.TabIndex = 168
        Me.ZaiFwEqualLayoutWithColon2.TabStop = False
        Me.ZaiFwEqualLayoutWithColon2.Text = "金額"
        '
        'ZaiFwEqualLayoutWithColon1
        '
        Me.ZaiFwEqualLayoutWithColon1.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZaiFwEqualLayoutWithColon1.Location = New System.Drawing.Point(12, 28)
        Me.ZaiFwEqualLayoutWithColon1.Name = "ZaiFwEqualLayoutWithColon1"
        Me.ZaiFwEqualLayoutWithColon1.Size = New System.Drawing.Size(88, 16)
        Me.ZaiFwEqualLayoutWithColon1.TabIndex = 167
        Me.ZaiFwEqualLayoutWithColon1.TabStop = False
        Me.ZaiFwEqualLayoutWithColon1.Text = "伝票番号"
        '
        'cboZeiritsuKariKashiKbn
        '
        Me.cboZeiritsuKariKashiKbn.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboZeiritsuKariKashiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZeiritsuKariKashiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboZeiritsuKariKashiKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸いずれか", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "借方のみ", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "貸方のみ", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸両方", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboZeiritsuKariKashiKbn.Location = New System.Drawing.Point(104, 192)
        Me.cboZeiritsuKariKashiKbn.Name = "cboZeiritsuKariKashiKbn"
        Me.cboZeiritsuKariKashiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboZeiritsuKariKashiKbn.Size = New System.Drawing.Size(120, 20)
        Me.cboZeiritsuKariKashiKbn.TabIndex = 14
        Me.cboZeiritsuKariKashiKbn.Value = ""
        '
        'cboInputKariKashiKbn
        '
        Me.cboInputKariKashiKbn.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboInputKariKashiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboInputKariKashiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboInputKariKashiKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸いずれか", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "借方のみ", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "貸方のみ", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸両方", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboInputKariKashiKbn.Location = New System.Drawing.Point(104, 168)
        Me.cboInputKariKashiKbn.Name = "cboInputKariKashiKbn"
        Me.cboInputKariKashiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboInputKariKashiKbn.Size = New System.Drawing.Size(120, 20)
        Me.cboInputKariKashiKbn.TabIndex = 11
        Me.cboInputKariKashiKbn.Value = ""
        '
        'cboBumonKariKashiKbn
        '
        Me.cboBumonKariKashiKbn.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboBumonKariKashiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBumonKariKashiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboBumonKariKashiKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸いずれか", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "借方のみ", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "貸方のみ", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸両方", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboBumonKariKashiKbn.Location = New System.Drawing.Point(104, 144)
        Me.cboBumonKariKashiKbn.Name = "cboBumonKariKashiKbn"
        Me.cboBumonKariKashiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboBumonKariKashiKbn.Size = New System.Drawing.Size(120, 20)
        Me.cboBumonKariKashiKbn.TabIndex = 8
        Me.cboBumonKariKashiKbn.Value = ""
        '
        'JalnorexLabel4
        '
        Me.JalnorexLabel4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel4.Location = New System.Drawing.Point(256, 28)
        Me.JalnorexLabel4.Name = "JalnorexLabel4"
        Me.JalnorexLabel4.Size = New System.Drawing.Size(19, 14)
        Me.JalnorexLabel4.TabIndex = 163
        Me.JalnorexLabel4.Text = "番"
        '
        'JalnorexLabel3
        '
        Me.JalnorexLabel3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel3.Location = New System.Drawing.Point(160, 28)
        Me.JalnorexLabel3.Name = "JalnorexLabel3"
        Me.JalnorexLabel3.Size = New System.Drawing.Size(19, 14)
        Me.JalnorexLabel3.TabIndex = 162
        Me.JalnorexLabel3.Text = "番"
        '
        'JalnorexLabel38
        '
        Me.JalnorexLabel38.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel38.Location = New System.Drawing.Point(276, 147)
        Me.JalnorexLabel38.Name = "JalnorexLabel38"
        Me.JalnorexLabel38.Size = New System.Drawing.Size(19, 16)
        Me.JalnorexLabel38.TabIndex = 160
        Me.JalnorexLabel38.Text = "～"
        '
        'JalnorexPanel3
        '
        Me.JalnorexPanel3.Controls.Add(Me.optTekiyoRonriKbnAnd)
        Me.JalnorexPanel3.Controls.Add(Me.optTekiyoRonriKbnOr)
        Me.JalnorexPanel3.Location = New System.Drawing.Point(424, 94)
        Me.JalnorexPanel3.Name = "JalnorexPanel3"
        Me.JalnorexPanel3.Size = New System.Drawing.Size(124, 24)
        Me.JalnorexPanel3.TabIndex = 7
        '
        'optTekiyoRonriKbnAnd
        '
        Me.optTekiyoRonriKbnAnd.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTekiyoRonriKbnAnd.Location = New System.Drawing.Point(64, 4)
        Me.optTekiyoRonriKbnAnd.Name = "optTekiyoRonriKbnAnd"
        Me.optTekiyoRonriKbnAnd.Size = New System.Drawing.Size(56, 19)
        Me.optTekiyoRonriKbnAnd.TabIndex = 1
        Me.optTekiyoRonriKbnAnd.Text = "且つ"
        '
        'optTekiyoRonriKbnOr
        '
        Me.optTekiyoRonriKbnOr.Checked = True
        Me.optTekiyoRonriKbnOr.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTekiyoRonriKbnOr.Location = New System.Drawing.Point(4, 4)
        Me.optTekiyoRonriKbnOr.Name = "optTekiyoRonriKbnOr"
        Me.optTekiyoRonriKbnOr.Size = New System.Drawing.Size(56, 19)
        Me.optTekiyoRonriKbnOr.TabIndex = 0
        Me.optTekiyoRonriKbnOr.TabStop = True
        Me.optTekiyoRonriKbnOr.Text = "又は"
        '
        'txtDenpyoNumberTo
        '
        Me.txtDenpyoNumberTo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoNumberTo.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtDenpyoNumberTo.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtDenpyoNumberTo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtDenpyoNumberTo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoNumberTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDenpyoNumberTo.Format = New GrapeCity.Win.Input.NumberFormat("######", "", "", "-", "", "", "")
        Me.txtDenpyoNumberTo.Location = New System.Drawing.Point(200, 24)
        Me.txtDenpyoNumberTo.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtDenpyoNumberTo.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txtDenpyoNumberTo.Name = "txtDenpyoNumberTo"
        Me.txtDenpyoNumberTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDenpyoNumberTo.Size = New System.Drawing.Size(56, 20)
        Me.txtDenpyoNumberTo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoNumberTo.TabIndex = 1
        Me.txtDenpyoNumberTo.Value = Nothing
        Me.txtDenpyoNumberTo.ValueSign = CType(1, GrapeCity.Win.Input.ValueSign)
        '
        'JalnorexLabel48
        '
        Me.JalnorexLabel48.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel48.Location = New System.Drawing.Point(180, 27)
        Me.JalnorexLabel48.Name = "JalnorexLabel48"
        Me.JalnorexLabel48.Size = New System.Drawing.Size(19, 14)
        Me.JalnorexLabel48.TabIndex = 153
        Me.JalnorexLabel48.Text = "～"
        '
        'txtDenpyoNumberFrom
        '
        Me.txtDenpyoNumberFrom.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoNumberFrom.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtDenpyoNumberFrom.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtDenpyoNumberFrom.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtDenpyoNumberFrom.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoNumberFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDenpyoNumberFrom.Format = New GrapeCity.Win.Input.NumberFormat("######", "", "", "-", "", "", "")
        Me.txtDenpyoNumberFrom.Location = New System.Drawing.Point(104, 24)
        Me.txtDenpyoNumberFrom.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtDenpyoNumberFrom.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoNumberFrom.Name = "txtDenpyoNumberFrom"
        Me.txtDenpyoNumberFrom.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDenpyoNumberFrom.Size = New System.Drawing.Size(56, 20)
        Me.txtDenpyoNumberFrom.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoNumberFrom.TabIndex = 0
        Me.txtDenpyoNumberFrom.Value = Nothing
        Me.txtDenpyoNumberFrom.ValueSign = CType(1, GrapeCity.Win.Input.ValueSign)
        '
        'txtTekiyo3
        '
        Me.txtTekiyo3.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTekiyo3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekiyo3.HighlightText = True
        Me.txtTekiyo3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTekiyo3.Location = New System.Drawing.Point(104, 120)
        Me.txtTekiyo3.MaxLength = 36
        Me.txtTekiyo3.Name = "txtTekiyo3"
        Me.txtTekiyo3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTekiyo3.Size = New System.Drawing.Size(296, 20)
        Me.txtTekiyo3.TabIndex = 6
        '
        'txtTekiyo2
        '
        Me.txtTekiyo2.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTekiyo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekiyo2.HighlightText = True
        Me.txtTekiyo2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTekiyo2.Location = New System.Drawing.Point(104, 96)
        Me.txtTekiyo2.MaxLength = 36
        Me.txtTekiyo2.Name = "txtTekiyo2"
        Me.txtTekiyo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTekiyo2.Size = New System.Drawing.Size(296, 20)
        Me.txtTekiyo2.TabIndex = 5
        '
        'txtKingakuTo
        '
        Me.txtKingakuTo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingakuTo.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKingakuTo.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKingakuTo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingakuTo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingakuTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingakuTo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingakuTo.Location = New System.Drawing.Point(272, 48)
        Me.txtKingakuTo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingakuTo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingakuTo.Name = "txtKingakuTo"
        Me.txtKingakuTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingakuTo.Size = New System.Drawing.Size(128, 20)
        Me.txtKingakuTo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingakuTo.TabIndex = 3
        Me.txtKingakuTo.Value = Nothing
        '
        'JalnorexLabel23
        '
        Me.JalnorexLabel23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel23.Location = New System.Drawing.Point(252, 51)
        Me.JalnorexLabel23.Name = "JalnorexLabel23"
        Me.JalnorexLabel23.Size = New System.Drawing.Size(19, 16)
        Me.JalnorexLabel23.TabIndex = 146
        Me.JalnorexLabel23.Text = "～"
        '
        'txtKingakuFrom
        '
        Me.txtKingakuFrom.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingakuFrom.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKingakuFrom.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKingakuFrom.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingakuFrom.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingakuFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingakuFrom.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingakuFrom.Location = New System.Drawing.Point(104, 48)
        Me.txtKingakuFrom.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingakuFrom.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingakuFrom.Name = "txtKingakuFrom"
        Me.txtKingakuFrom.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingakuFrom.Size = New System.Drawing.Size(128, 20)
        Me.txtKingakuFrom.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingakuFrom.TabIndex = 2
        Me.txtKingakuFrom.Value = Nothing
        '
        'txtTekiyo1
        '
        Me.txtTekiyo1.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTekiyo1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekiyo1.HighlightText = True
        Me.txtTekiyo1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTekiyo1.Location = New System.Drawing.Point(104, 72)
        Me.txtTekiyo1.MaxLength = 36
        Me.txtTekiyo1.Name = "txtTekiyo1"
        Me.txtTekiyo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTekiyo1.Size = New System.Drawing.Size(296, 20)
        Me.txtTekiyo1.TabIndex = 4
        '
        'JalnorexLabel14
        '
        Me.JalnorexLabel14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel14.Location = New System.Drawing.Point(320, 219)
        Me.JalnorexLabel14.Name = "JalnorexLabel14"
        Me.JalnorexLabel14.Size = New System.Drawing.Size(19, 16)
        Me.JalnorexLabel14.TabIndex = 130
        Me.JalnorexLabel14.Text = "～"
        '
        'JalnorexPanel8
        '
        Me.JalnorexPanel8.Controls.Add(Me.optSearchZeikomiKbn4)
        Me.JalnorexPanel8.Controls.Add(Me.optSearchZeikomiKbn3)
        Me.JalnorexPanel8.Controls.Add(Me.optSearchZeikomiKbn2)
        Me.JalnorexPanel8.Controls.Add(Me.optSearchZeikomiKbn1)
        Me.JalnorexPanel8.Controls.Add(Me.optSearchZeikomiKbn0)
        Me.JalnorexPanel8.Location = New System.Drawing.Point(196, 265)
        Me.JalnorexPanel8.Name = "JalnorexPanel8"
        Me.JalnorexPanel8.Size = New System.Drawing.Size(348, 46)
        Me.JalnorexPanel8.TabIndex = 24
        '
        'optSearchZeikomiKbn4
        '
        Me.optSearchZeikomiKbn4.Location = New System.Drawing.Point(187, 22)
        Me.optSearchZeikomiKbn4.Name = "optSearchZeikomiKbn4"
        Me.optSearchZeikomiKbn4.Size = New System.Drawing.Size(105, 20)
        Me.optSearchZeikomiKbn4.TabIndex = 7
        Me.optSearchZeikomiKbn4.Text = "３万円以上"
        '
        'optSearchZeikomiKbn3
        '
        Me.optSearchZeikomiKbn3.Location = New System.Drawing.Point(76, 22)
        Me.optSearchZeikomiKbn3.Name = "optSearchZeikomiKbn3"
        Me.optSearchZeikomiKbn3.Size = New System.Drawing.Size(105, 20)
        Me.optSearchZeikomiKbn3.TabIndex = 6
        Me.optSearchZeikomiKbn3.Text = "３万円未満"
        '
        'optSearchZeikomiKbn2
        '
        Me.optSearchZeikomiKbn2.Location = New System.Drawing.Point(187, 1)
        Me.optSearchZeikomiKbn2.Name = "optSearchZeikomiKbn2"
        Me.optSearchZeikomiKbn2.Size = New System.Drawing.Size(105, 20)
        Me.optSearchZeikomiKbn2.TabIndex = 5
        Me.optSearchZeikomiKbn2.Text = "１万円以上"
        '
        'optSearchZeikomiKbn1
        '
        Me.optSearchZeikomiKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optSearchZeikomiKbn1.Location = New System.Drawing.Point(76, 1)
        Me.optSearchZeikomiKbn1.Name = "optSearchZeikomiKbn1"
        Me.optSearchZeikomiKbn1.Size = New System.Drawing.Size(105, 19)
        Me.optSearchZeikomiKbn1.TabIndex = 1
        Me.optSearchZeikomiKbn1.Text = "１万円未満"
        '
        'optSearchZeikomiKbn0
        '
        Me.optSearchZeikomiKbn0.Checked = True
        Me.optSearchZeikomiKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optSearchZeikomiKbn0.Location = New System.Drawing.Point(4, 1)
        Me.optSearchZeikomiKbn0.Name = "optSearchZeikomiKbn0"
        Me.optSearchZeikomiKbn0.Size = New System.Drawing.Size(64, 19)
        Me.optSearchZeikomiKbn0.TabIndex = 0
        Me.optSearchZeikomiKbn0.TabStop = True
        Me.optSearchZeikomiKbn0.Text = "しない"
        '
        'JalnorexPanel9
        '
        Me.JalnorexPanel9.Controls.Add(Me.optInputKbnNonSetting)
        Me.JalnorexPanel9.Controls.Add(Me.optInputKbnZeikomi)
        Me.JalnorexPanel9.Controls.Add(Me.optInputKbnZeinuki)
        Me.JalnorexPanel9.Controls.Add(Me.optInputKbnZeigai)
        Me.JalnorexPanel9.Location = New System.Drawing.Point(292, 166)
        Me.JalnorexPanel9.Name = "JalnorexPanel9"
        Me.JalnorexPanel9.Size = New System.Drawing.Size(308, 24)
        Me.JalnorexPanel9.TabIndex = 13
        '
        'optInputKbnNonSetting
        '
        Me.optInputKbnNonSetting.Checked = True
        Me.optInputKbnNonSetting.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optInputKbnNonSetting.Location = New System.Drawing.Point(4, 3)
        Me.optInputKbnNonSetting.Name = "optInputKbnNonSetting"
        Me.optInputKbnNonSetting.Size = New System.Drawing.Size(84, 19)
        Me.optInputKbnNonSetting.TabIndex = 0
        Me.optInputKbnNonSetting.TabStop = True
        Me.optInputKbnNonSetting.Text = "指定なし"
        '
        'optInputKbnZeikomi
        '
        Me.optInputKbnZeikomi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optInputKbnZeikomi.Location = New System.Drawing.Point(232, 4)
        Me.optInputKbnZeikomi.Name = "optInputKbnZeikomi"
        Me.optInputKbnZeikomi.Size = New System.Drawing.Size(68, 19)
        Me.optInputKbnZeikomi.TabIndex = 3
        Me.optInputKbnZeikomi.Text = "税込み"
        '
        'optInputKbnZeinuki
        '
        Me.optInputKbnZeinuki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optInputKbnZeinuki.Location = New System.Drawing.Point(156, 4)
        Me.optInputKbnZeinuki.Name = "optInputKbnZeinuki"
        Me.optInputKbnZeinuki.Size = New System.Drawing.Size(68, 19)
        Me.optInputKbnZeinuki.TabIndex = 2
        Me.optInputKbnZeinuki.Text = "税抜き"
        '
        'optInputKbnZeigai
        '
        Me.optInputKbnZeigai.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optInputKbnZeigai.Location = New System.Drawing.Point(92, 4)
        Me.optInputKbnZeigai.Name = "optInputKbnZeigai"
        Me.optInputKbnZeigai.Size = New System.Drawing.Size(59, 19)
        Me.optInputKbnZeigai.TabIndex = 1
        Me.optInputKbnZeigai.Text = "税外"
        '
        'cboKazeiKariKashiKbn
        '
        Me.cboKazeiKariKashiKbn.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboKazeiKariKashiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKazeiKariKashiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKazeiKariKashiKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸いずれか", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "借方のみ", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "貸方のみ", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸両方", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKazeiKariKashiKbn.Location = New System.Drawing.Point(104, 216)
        Me.cboKazeiKariKashiKbn.Name = "cboKazeiKariKashiKbn"
        Me.cboKazeiKariKashiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboKazeiKariKashiKbn.Size = New System.Drawing.Size(120, 20)
        Me.cboKazeiKariKashiKbn.TabIndex = 17
        Me.cboKazeiKariKashiKbn.Value = ""
        '
        'cboSeikyuKariKashiKbn
        '
        Me.cboSeikyuKariKashiKbn.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboSeikyuKariKashiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSeikyuKariKashiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboSeikyuKariKashiKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸いずれか", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "借方のみ", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "貸方のみ", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "借貸両方", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboSeikyuKariKashiKbn.Location = New System.Drawing.Point(104, 240)
        Me.cboSeikyuKariKashiKbn.Name = "cboSeikyuKariKashiKbn"
        Me.cboSeikyuKariKashiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboSeikyuKariKashiKbn.Size = New System.Drawing.Size(120, 20)
        Me.cboSeikyuKariKashiKbn.TabIndex = 21
        Me.cboSeikyuKariKashiKbn.Value = ""
        '
        'gpbSearch2
        '
        Me.gpbSearch2.Controls.Add(Me.uclKakuninMark)
        Me.gpbSearch2.Controls.Add(Me.uclNarrowFusen)
        Me.gpbSearch2.Controls.Add(Me.ZaiFwEqualLayoutWithColon13)
        Me.gpbSearch2.Controls.Add(Me.ZaiFwEqualLayoutWithColon12)
        Me.gpbSearch2.Controls.Add(Me.ZaiFwEqualLayoutWithColon11)
        Me.gpbSearch2.Controls.Add(Me.ZaiFwEqualLayoutWithColon10)
        Me.gpbSearch2.Controls.Add(Me.JalnorexPanel1)
        Me.gpbSearch2.Controls.Add(Me.JalnorexPanel7)
        Me.gpbSearch2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbSearch2.HeaderAppearance = Appearance2
        Me.gpbSearch2.Location = New System.Drawing.Point(12, 335)
        Me.gpbSearch2.Name = "gpbSearch2"
        Me.gpbSearch2.Size = New System.Drawing.Size(610, 148)
        Me.gpbSearch2.TabIndex = 1
        Me.gpbSearch2.Text = "詳細検索条件２"
        '
        'uclKakuninMark
        '
        Me.uclKakuninMark.FocusBackColor = System.Drawing.Color.FromArgb(244, 226, 189)
        Me.uclKakuninMark.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKakuninMark.Location = New System.Drawing.Point(104, 24)
        Me.uclKakuninMark.Modified = False
        Me.uclKakuninMark.Name = "uclKakuninMark"
        Me.uclKakuninMark.SelectedItem = Nothing
        Me.uclKakuninMark.SelectedText = Nothing
        Me.uclKakuninMark.Size = New System.Drawing.Size(56, 20)
        Me.uclKakuninMark.TabIndex = 0
        '
        'uclNarrowFusen
        '
        Me.uclNarrowFusen.BackColor = System.Drawing.Color.FromArgb(237, 242, 242)
        Me.uclNarrowFusen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclNarrowFusen.InputText = ""
        Me.uclNarrowFusen.Location = New System.Drawing.Point(104, 48)
        Me.uclNarrowFusen.Name = "uclNarrowFusen"
        Me.uclNarrowFusen.Size = New System.Drawing.Size(330, 40)
        Me.uclNarrowFusen.TabIndex = 1
        '
        'ZaiFwEqualLayoutWithColon13
        '
        Me.ZaiFwEqualLayoutWithColon13.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZaiFwEqualLayoutWithColon13.Location = New System.Drawing.Point(12, 124)
        Me.ZaiFwEqualLayoutWithColon13.Name = "ZaiFwEqualLayoutWithColon13"
        Me.ZaiFwEqualLayoutWithColon13.Size = New System.Drawing.Size(88, 16)
        Me.ZaiFwEqualLayoutWithColon13.TabIndex = 144
        Me.ZaiFwEqualLayoutWithColon13.TabStop = False
        Me.ZaiFwEqualLayoutWithColon13.Text = "削除仕訳"
        '
        'ZaiFwEqualLayoutWithColon12
        '
        Me.ZaiFwEqualLayoutWithColon12.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZaiFwEqualLayoutWithColon12.Location = New System.Drawing.Point(12, 100)
        Me.ZaiFwEqualLayoutWithColon12.Name = "ZaiFwEqualLayoutWithColon12"
        Me.ZaiFwEqualLayoutWithColon12.Size = New System.Drawing.Size(88, 16)
        Me.ZaiFwEqualLayoutWithColon12.TabIndex = 143
        Me.ZaiFwEqualLayoutWithColon12.TabStop = False
        Me.ZaiFwEqualLayoutWithColon12.Text = "内部取引"
        '
        'ZaiFwEqualLayoutWithColon11
        '
        Me.ZaiFwEqualLayoutWithColon11.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZaiFwEqualLayoutWithColon11.Location = New System.Drawing.Point(12, 52)
        Me.ZaiFwEqualLayoutWithColon11.Name = "ZaiFwEqualLayoutWithColon11"
        Me.ZaiFwEqualLayoutWithColon11.Size = New System.Drawing.Size(88, 16)
        Me.ZaiFwEqualLayoutWithColon11.TabIndex = 142
        Me.ZaiFwEqualLayoutWithColon11.TabStop = False
        Me.ZaiFwEqualLayoutWithColon11.Text = "付箋紙"
        '
        'ZaiFwEqualLayoutWithColon10
        '
        Me.ZaiFwEqualLayoutWithColon10.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ZaiFwEqualLayoutWithColon10.Location = New System.Drawing.Point(12, 28)
        Me.ZaiFwEqualLayoutWithColon10.Name = "ZaiFwEqualLayoutWithColon10"
        Me.ZaiFwEqualLayoutWithColon10.Size = New System.Drawing.Size(88, 16)
        Me.ZaiFwEqualLayoutWithColon10.TabIndex = 141
        Me.ZaiFwEqualLayoutWithColon10.TabStop = False
        Me.ZaiFwEqualLayoutWithColon10.Text = "確認マーク"
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Controls.Add(Me.optDeleteKbnOnly)
        Me.JalnorexPanel1.Controls.Add(Me.optDeleteKbnNashi)
        Me.JalnorexPanel1.Controls.Add(Me.optDeleteKbnFukumu)
        Me.JalnorexPanel1.Location = New System.Drawing.Point(104, 116)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.Size = New System.Drawing.Size(296, 24)
        Me.JalnorexPanel1.TabIndex = 3
        '
        'optDeleteKbnOnly
        '
        Me.optDeleteKbnOnly.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optDeleteKbnOnly.Location = New System.Drawing.Point(168, 4)
        Me.optDeleteKbnOnly.Name = "optDeleteKbnOnly"
        Me.optDeleteKbnOnly.Size = New System.Drawing.Size(116, 19)
        Me.optDeleteKbnOnly.TabIndex = 2
        Me.optDeleteKbnOnly.Text = "削除仕訳のみ"
        '
        'optDeleteKbnNashi
        '
        Me.optDeleteKbnNashi.Checked = True
        Me.optDeleteKbnNashi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optDeleteKbnNashi.Location = New System.Drawing.Point(72, 4)
        Me.optDeleteKbnNashi.Name = "optDeleteKbnNashi"
        Me.optDeleteKbnNashi.Size = New System.Drawing.Size(86, 19)
        Me.optDeleteKbnNashi.TabIndex = 1
        Me.optDeleteKbnNashi.TabStop = True
        Me.optDeleteKbnNashi.Text = "含まない"
        '
        'optDeleteKbnFukumu
        '
        Me.optDeleteKbnFukumu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optDeleteKbnFukumu.Location = New System.Drawing.Point(4, 4)
        Me.optDeleteKbnFukumu.Name = "optDeleteKbnFukumu"
        Me.optDeleteKbnFukumu.Size = New System.Drawing.Size(59, 19)
        Me.optDeleteKbnFukumu.TabIndex = 0
        Me.optDeleteKbnFukumu.Text = "含む"
        '
        'JalnorexPanel7
        '
        Me.JalnorexPanel7.Controls.Add(Me.optNaibuTorihikiOnly)
        Me.JalnorexPanel7.Controls.Add(Me.optNaibuTorihikiNashi)
        Me.JalnorexPanel7.Controls.Add(Me.optNaibuTorihikiFukumu)
        Me.JalnorexPanel7.Location = New System.Drawing.Point(104, 92)
        Me.JalnorexPanel7.Name = "JalnorexPanel7"
        Me.JalnorexPanel7.Size = New System.Drawing.Size(296, 24)
        Me.JalnorexPanel7.TabIndex = 2
        '
        'optNaibuTorihikiOnly
        '
        Me.optNaibuTorihikiOnly.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optNaibuTorihikiOnly.Location = New System.Drawing.Point(168, 4)
        Me.optNaibuTorihikiOnly.Name = "optNaibuTorihikiOnly"
        Me.optNaibuTorihikiOnly.Size = New System.Drawing.Size(116, 19)
        Me.optNaibuTorihikiOnly.TabIndex = 2
        Me.optNaibuTorihikiOnly.Text = "内部取引のみ"
        '
        'optNaibuTorihikiNashi
        '
        Me.optNaibuTorihikiNashi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optNaibuTorihikiNashi.Location = New System.Drawing.Point(72, 4)
        Me.optNaibuTorihikiNashi.Name = "optNaibuTorihikiNashi"
        Me.optNaibuTorihikiNashi.Size = New System.Drawing.Size(86, 19)
        Me.optNaibuTorihikiNashi.TabIndex = 1
        Me.optNaibuTorihikiNashi.Text = "含まない"
        '
        'optNaibuTorihikiFukumu
        '
        Me.optNaibuTorihikiFukumu.Checked = True
        Me.optNaibuTorihikiFukumu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optNaibuTorihikiFukumu.Location = New System.Drawing.Point(4, 4)
        Me.optNaibuTorihikiFukumu.Name = "optNaibuTorihikiFukumu"
        Me.optNaibuTorihikiFukumu.Size = New System.Drawing.Size(59, 19)
        Me.optNaibuTorihikiFukumu.TabIndex = 0
        Me.optNaibuTorihikiFukumu.TabStop = True
        Me.optNaibuTorihikiFukumu.Text = "含む"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(452, 544)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(76, 28)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(540, 544)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(76, 28)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbTokurei
        '
        Me.gpbTokurei.Controls.Add(Me.cmbTokurei)
        Me.gpbTokurei.Controls.Add(Me.uclTokurei)
        Me.gpbTokurei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbTokurei.HeaderAppearance = Appearance3
        Me.gpbTokurei.Location = New System.Drawing.Point(12, 489)
        Me.gpbTokurei.Name = "gpbTokurei"
        Me.gpbTokurei.Size = New System.Drawing.Size(610, 46)
        Me.gpbTokurei.TabIndex = 2
        Me.gpbTokurei.Text = "詳細検索条件３"
        '
        'cmbTokurei
        '
        Me.cmbTokurei.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cmbTokurei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTokurei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTokurei.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbTokurei.Location = New System.Drawing.Point(166, 19)
        Me.cmbTokurei.MaxDropDownItems = 16
        Me.cmbTokurei.Name = "cmbTokurei"
        Me.cmbTokurei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cmbTokurei.Size = New System.Drawing.Size(190, 20)
        Me.cmbTokurei.TabIndex = 24
        Me.cmbTokurei.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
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
        'frmZaiFwDetailedSlipSearch
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(630, 588)
        Me.Controls.Add(Me.gpbTokurei)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.gpbSearch1)
        Me.Controls.Add(Me.gpbSearch2)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiFwDetailedSlipSearch"
        Me.Text = "詳細検索設定"
        CType(Me.gpbSearch1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSearch1.ResumeLayout(False)
        CType(Me.cboSeikyuMatchKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKazeiMatchKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboZeiritsuMatchKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboInputMatchKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboZeiritsuKariKashiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboInputKariKashiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBumonKariKashiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexPanel3.ResumeLayout(False)
        CType(Me.txtDenpyoNumberTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDenpyoNumberFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingakuTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingakuFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexPanel8.ResumeLayout(False)
        Me.JalnorexPanel9.ResumeLayout(False)
        CType(Me.cboKazeiKariKashiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSeikyuKariKashiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbSearch2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSearch2.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.JalnorexPanel7.ResumeLayout(False)
        CType(Me.gpbTokurei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTokurei.ResumeLayout(False)
        CType(Me.cmbTokurei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
