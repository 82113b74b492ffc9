Partial Class frmZaiKsCSVKessanshoMappingInput
    Inherits Zai.Fw.UI.frmZaiFwFormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTreeOverride1 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance439 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2601 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance218 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance410 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiKsCSVKessanshoMappingInput))
        Dim SheetToolTipData1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim SheetToolTipData2 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim SheetToolTipData3 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim SheetToolTipData4 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim SheetToolTipData5 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab23 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab(True)
        Dim UltraTab24 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab25 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab26 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.tpcTaishaku = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.dgdZaimu = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtTaishaku = New Framework.UI.JalnorexSheetEx()
        Me.shtSoneki = New Framework.UI.JalnorexSheetEx()
        Me.shtSeizo = New Framework.UI.JalnorexSheetEx()
        Me.shtKabunushi = New Framework.UI.JalnorexSheetEx()
        Me.shtChuki = New Framework.UI.JalnorexSheetEx()
        Me.lblTreeTitle = New Framework.UI.JalnorexLabelForUserControl()
        Me.treTaxonomy = New Framework.UI.JalnorexTree()
        Me.gpbTaxonomySearch = New Framework.UI.JalnorexGroupBox()
        Me.btnSearch = New Framework.UI.JalnorexButton()
        Me.txtSearch = New Framework.UI.JalnorexTextEditor()
        Me.gpbIndustry = New Framework.UI.JalnorexGroupBox()
        Me.cboIndustry = New Framework.UI.JalnorexComboEditor()
        Me.gpbKamokuHenshu = New Framework.UI.JalnorexGroupBox()
        Me.btnSet = New Framework.UI.JalnorexButton()
        Me.tpcSoneki = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.tpcSeizo = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.tpcKabunushi = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.tpcChuki = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.lblKamokuTaikei = New Framework.UI.JalnorexLabel()
        Me.mstMapping = New Framework.UI.JalnorexTabControl()
        Me.tscTabSharedControls = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.tpcTaishaku.SuspendLayout()
        Me.dgdZaimu.SuspendLayout()
        CType(Me.shtTaishaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shtSoneki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shtSeizo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shtKabunushi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shtChuki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.treTaxonomy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbTaxonomySearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTaxonomySearch.SuspendLayout()
        CType(Me.txtSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbIndustry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbIndustry.SuspendLayout()
        CType(Me.cboIndustry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKamokuHenshu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKamokuHenshu.SuspendLayout()
        CType(Me.mstMapping, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mstMapping.SuspendLayout()
        Me.tscTabSharedControls.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F2KeyText = "前の帳表"
        Me.uclBaseFunction.F3KeyText = "次の帳表"
        Me.uclBaseFunction.F6KeyText = "検索へ"
        Me.uclBaseFunction.F9KeyText = "ﾌﾟﾚﾋﾞｭｰ"
        Me.uclBaseFunction.SF5KeyText = "初期設定"
        Me.uclBaseFunction.SF8KeyText = "全て初期設定"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 1
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.TabIndex = 2
        '
        'tpcTaishaku
        '
        Me.tpcTaishaku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tpcTaishaku.Controls.Add(Me.dgdZaimu)
        Me.tpcTaishaku.Controls.Add(Me.lblTreeTitle)
        Me.tpcTaishaku.Controls.Add(Me.treTaxonomy)
        Me.tpcTaishaku.Controls.Add(Me.gpbTaxonomySearch)
        Me.tpcTaishaku.Controls.Add(Me.gpbIndustry)
        Me.tpcTaishaku.Controls.Add(Me.gpbKamokuHenshu)
        Me.tpcTaishaku.Location = New System.Drawing.Point(2, 34)
        Me.tpcTaishaku.Name = "tpcTaishaku"
        Me.tpcTaishaku.Size = New System.Drawing.Size(998, 468)
        '
        'dgdZaimu
        '
        Me.dgdZaimu.AllowTabsResize = False
        Me.dgdZaimu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgdZaimu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdZaimu.Controls.Add(Me.shtTaishaku)
        Me.dgdZaimu.Controls.Add(Me.shtSoneki)
        Me.dgdZaimu.Controls.Add(Me.shtSeizo)
        Me.dgdZaimu.Controls.Add(Me.shtKabunushi)
        Me.dgdZaimu.Controls.Add(Me.shtChuki)
        Me.dgdZaimu.Location = New System.Drawing.Point(3, 3)
        Me.dgdZaimu.Name = "dgdZaimu"
        Me.dgdZaimu.ScrollOnThumbTrack = GrapeCity.Win.ElTabelle.ScrollOnThumbTrack.Horizontal
        Me.dgdZaimu.ShowTabs = False
        Me.dgdZaimu.Size = New System.Drawing.Size(567, 460)
        Me.dgdZaimu.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdZaimu.TabIndex = 0
        '
        'shtTaishaku
        '
        Me.shtTaishaku.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtTaishaku.CustomToolTipInfo = SheetToolTipData1
        Me.shtTaishaku.Data = CType(resources.GetObject("shtTaishaku.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtTaishaku.HoldBackColor = System.Drawing.Color.Empty
        Me.shtTaishaku.HoldForeColor = System.Drawing.Color.Empty
        Me.shtTaishaku.Location = New System.Drawing.Point(1, 1)
        Me.shtTaishaku.Name = "shtTaishaku"
        Me.shtTaishaku.Size = New System.Drawing.Size(548, 441)
        Me.shtTaishaku.TabIndex = 0
        Me.shtTaishaku.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'shtSoneki
        '
        Me.shtSoneki.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtSoneki.CustomToolTipInfo = SheetToolTipData2
        Me.shtSoneki.Data = CType(resources.GetObject("shtSoneki.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtSoneki.HoldBackColor = System.Drawing.Color.Empty
        Me.shtSoneki.HoldForeColor = System.Drawing.Color.Empty
        Me.shtSoneki.Location = New System.Drawing.Point(1, 1)
        Me.shtSoneki.Name = "shtSoneki"
        Me.shtSoneki.Size = New System.Drawing.Size(548, 441)
        Me.shtSoneki.TabIndex = 1
        Me.shtSoneki.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'shtSeizo
        '
        Me.shtSeizo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtSeizo.CustomToolTipInfo = SheetToolTipData3
        Me.shtSeizo.Data = CType(resources.GetObject("shtSeizo.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtSeizo.HoldBackColor = System.Drawing.Color.Empty
        Me.shtSeizo.HoldForeColor = System.Drawing.Color.Empty
        Me.shtSeizo.Location = New System.Drawing.Point(1, 1)
        Me.shtSeizo.Name = "shtSeizo"
        Me.shtSeizo.Size = New System.Drawing.Size(548, 441)
        Me.shtSeizo.TabIndex = 2
        Me.shtSeizo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'shtKabunushi
        '
        Me.shtKabunushi.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKabunushi.CustomToolTipInfo = SheetToolTipData4
        Me.shtKabunushi.Data = CType(resources.GetObject("shtKabunushi.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKabunushi.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKabunushi.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKabunushi.Location = New System.Drawing.Point(1, 1)
        Me.shtKabunushi.Name = "shtKabunushi"
        Me.shtKabunushi.Size = New System.Drawing.Size(548, 441)
        Me.shtKabunushi.TabIndex = 3
        Me.shtKabunushi.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'shtChuki
        '
        Me.shtChuki.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtChuki.CustomToolTipInfo = SheetToolTipData5
        Me.shtChuki.Data = CType(resources.GetObject("shtChuki.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtChuki.HoldBackColor = System.Drawing.Color.Empty
        Me.shtChuki.HoldForeColor = System.Drawing.Color.Empty
        Me.shtChuki.Location = New System.Drawing.Point(1, 1)
        Me.shtChuki.Name = "shtChuki"
        Me.shtChuki.Size = New System.Drawing.Size(548, 441)
        Me.shtChuki.TabIndex = 4
        Me.shtChuki.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.shtChuki.UseToolTip = True
        '
        'lblTreeTitle
        '
        Me.lblTreeTitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance63.TextHAlignAsString = "Center"
        appearance63.TextVAlignAsString = "Middle"
        Me.lblTreeTitle.Appearance = appearance63
        Me.lblTreeTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.lblTreeTitle.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.lblTreeTitle.Location = New System.Drawing.Point(576, 58)
        Me.lblTreeTitle.Name = "lblTreeTitle"
        Me.lblTreeTitle.Size = New System.Drawing.Size(416, 25)
        Me.lblTreeTitle.TabIndex = 3
        Me.lblTreeTitle.Text = "e-Tax勘定科目"
        '
        'treTaxonomy
        '
        Me.treTaxonomy.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.treTaxonomy.HideSelection = False
        Me.treTaxonomy.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.treTaxonomy.Location = New System.Drawing.Point(576, 82)
        Me.treTaxonomy.Name = "treTaxonomy"
        UltraTreeOverride1.SelectionType = Infragistics.Win.UltraWinTree.SelectType.None
        Me.treTaxonomy.Override = UltraTreeOverride1
        Me.treTaxonomy.Size = New System.Drawing.Size(415, 380)
        Me.treTaxonomy.TabIndex = 4
        '
        'gpbTaxonomySearch
        '
        Me.gpbTaxonomySearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbTaxonomySearch.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Appearance1.BackColor = System.Drawing.Color.White
        Me.gpbTaxonomySearch.ContentAreaAppearance = Appearance1
        Me.gpbTaxonomySearch.Controls.Add(Me.btnSearch)
        Me.gpbTaxonomySearch.Controls.Add(Me.txtSearch)
        Me.gpbTaxonomySearch.ForeColor = System.Drawing.Color.Black
        Appearance439.ForeColor = System.Drawing.Color.Black
        Me.gpbTaxonomySearch.HeaderAppearance = Appearance439
        Me.gpbTaxonomySearch.Location = New System.Drawing.Point(748, 4)
        Me.gpbTaxonomySearch.Name = "gpbTaxonomySearch"
        Me.gpbTaxonomySearch.Size = New System.Drawing.Size(243, 52)
        Me.gpbTaxonomySearch.TabIndex = 2
        Me.gpbTaxonomySearch.Text = "e-Tax勘定科目検索"
        '
        'btnSearch
        '
        Me.btnSearch.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnSearch.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.btnSearch.Location = New System.Drawing.Point(189, 18)
        Me.btnSearch.MoveShiftEnter = True
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(48, 25)
        Me.btnSearch.TabIndex = 1
        Me.btnSearch.Text = "検索"
        Me.btnSearch.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtSearch
        '
        Me.txtSearch.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSearch.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSearch.Location = New System.Drawing.Point(8, 19)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSearch.Size = New System.Drawing.Size(180, 23)
        Me.txtSearch.TabIndex = 0
        Me.txtSearch.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'gpbIndustry
        '
        Me.gpbIndustry.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbIndustry.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Appearance2159.BackColor = System.Drawing.Color.White
        Me.gpbIndustry.ContentAreaAppearance = Appearance2159
        Me.gpbIndustry.Controls.Add(Me.cboIndustry)
        Me.gpbIndustry.ForeColor = System.Drawing.Color.Black
        Appearance2601.ForeColor = System.Drawing.Color.Black
        Me.gpbIndustry.HeaderAppearance = Appearance2601
        Me.gpbIndustry.Location = New System.Drawing.Point(575, 4)
        Me.gpbIndustry.Name = "gpbIndustry"
        Me.gpbIndustry.Size = New System.Drawing.Size(171, 52)
        Me.gpbIndustry.TabIndex = 1
        Me.gpbIndustry.Text = "業種選択"
        '
        'cboIndustry
        '
        Me.cboIndustry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboIndustry.DropDownWidth = 230
        Me.cboIndustry.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboIndustry.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "10:一般商工業", Nothing, "10", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "11:建設業", Nothing, "11", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "12:銀行・信託業", Nothing, "12", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "13:銀行・信託業(特定取引勘定設置銀行)", Nothing, "13", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "14:建設保証業", Nothing, "14", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "15:第一種金融商品取引業", Nothing, "15", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "16:生命保険業", Nothing, "16", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "17:損害保険業", Nothing, "17", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "18:鉄道事業", Nothing, "18", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "19:海運事業", Nothing, "19", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "20:高速道路事業", Nothing, "20", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "21:電気通信事業", Nothing, "21", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "22:電気事業", Nothing, "22", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "23:ガス事業", Nothing, "23", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "24:資産流動化業", Nothing, "24", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "25:投資運用業", Nothing, "25", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "26:投資業", Nothing, "26", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "27:特定金融業", Nothing, "27", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "28:社会医療法人", Nothing, "28", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "29:学校法人", Nothing, "29", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "30:商品先物取引業", Nothing, "30", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "31:リース事業", Nothing, "31", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "32:投資信託受益証券", Nothing, "32", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboIndustry.Location = New System.Drawing.Point(6, 20)
        Me.cboIndustry.MaxDropDownItems = 15
        Me.cboIndustry.Name = "cboIndustry"
        Me.cboIndustry.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboIndustry.Size = New System.Drawing.Size(159, 20)
        Me.cboIndustry.TabIndex = 0
        Me.cboIndustry.Value = ""
        '
        'gpbKamokuHenshu
        '
        Me.gpbKamokuHenshu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKamokuHenshu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.gpbKamokuHenshu.CaptionAlignment = Infragistics.Win.Misc.GroupBoxCaptionAlignment.Near
        Appearance218.BackColor = System.Drawing.Color.White
        Me.gpbKamokuHenshu.ContentAreaAppearance = Appearance218
        Me.gpbKamokuHenshu.Controls.Add(Me.btnSet)
        Me.gpbKamokuHenshu.ForeColor = System.Drawing.Color.Black
        Appearance410.ForeColor = System.Drawing.Color.Black
        Me.gpbKamokuHenshu.HeaderAppearance = Appearance410
        Me.gpbKamokuHenshu.Location = New System.Drawing.Point(581, 4)
        Me.gpbKamokuHenshu.Name = "gpbKamokuHenshu"
        Me.gpbKamokuHenshu.Size = New System.Drawing.Size(64, 52)
        Me.gpbKamokuHenshu.TabIndex = 6
        Me.gpbKamokuHenshu.Text = "設定"
        Me.gpbKamokuHenshu.Visible = False
        '
        'btnSet
        '
        Me.btnSet.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnSet.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSet.Location = New System.Drawing.Point(9, 19)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(49, 23)
        Me.btnSet.TabIndex = 7
        Me.btnSet.Text = "設定"
        Me.btnSet.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'tpcSoneki
        '
        Me.tpcSoneki.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tpcSoneki.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcSoneki.Name = "tpcSoneki"
        Me.tpcSoneki.Size = New System.Drawing.Size(998, 468)
        '
        'tpcSeizo
        '
        Me.tpcSeizo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tpcSeizo.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcSeizo.Name = "tpcSeizo"
        Me.tpcSeizo.Size = New System.Drawing.Size(998, 468)
        '
        'tpcKabunushi
        '
        Me.tpcKabunushi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tpcKabunushi.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcKabunushi.Name = "tpcKabunushi"
        Me.tpcKabunushi.Size = New System.Drawing.Size(998, 468)
        '
        'tpcChuki
        '
        Me.tpcChuki.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tpcChuki.Location = New System.Drawing.Point(-10000, -10000)
        Me.tpcChuki.Name = "tpcChuki"
        Me.tpcChuki.Size = New System.Drawing.Size(998, 468)
        '
        'lblKamokuTaikei
        '
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKamokuTaikei.Appearance = Appearance9
        Me.lblKamokuTaikei.BackColorInternal = System.Drawing.Color.White
        Me.lblKamokuTaikei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Etched
        Me.lblKamokuTaikei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.lblKamokuTaikei.Location = New System.Drawing.Point(12, 42)
        Me.lblKamokuTaikei.Name = "lblKamokuTaikei"
        Me.lblKamokuTaikei.Size = New System.Drawing.Size(216, 24)
        Me.lblKamokuTaikei.TabIndex = 61
        Me.lblKamokuTaikei.Text = "科目体系"
        '
        'mstMapping
        '
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.mstMapping.ActiveTabAppearance = Appearance10
        Me.mstMapping.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance15.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.mstMapping.Appearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Appearance16.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.mstMapping.ClientAreaAppearance = Appearance16
        Me.mstMapping.Controls.Add(Me.tscTabSharedControls)
        Me.mstMapping.Controls.Add(Me.tpcTaishaku)
        Me.mstMapping.Controls.Add(Me.tpcSoneki)
        Me.mstMapping.Controls.Add(Me.tpcChuki)
        Me.mstMapping.Controls.Add(Me.tpcKabunushi)
        Me.mstMapping.Controls.Add(Me.tpcSeizo)
        Me.mstMapping.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.mstMapping.Location = New System.Drawing.Point(7, 42)
        Me.mstMapping.MaxVisibleTabRows = 1
        Me.mstMapping.Name = "mstMapping"
        Me.mstMapping.NavigationStyle = Infragistics.Win.UltraWinTabControl.NavigationStyle.Click
        Me.mstMapping.ScrollButtons = Infragistics.Win.UltraWinTabs.TabScrollButtons.[Default]
        Me.mstMapping.SharedControls.AddRange(New System.Windows.Forms.Control() {Me.dgdZaimu, Me.lblTreeTitle, Me.treTaxonomy, Me.gpbTaxonomySearch, Me.gpbIndustry, Me.gpbKamokuHenshu})
        Me.mstMapping.SharedControlsPage = Me.tscTabSharedControls
        Me.mstMapping.Size = New System.Drawing.Size(1002, 504)
        Me.mstMapping.TabIndex = 1
        Me.mstMapping.TabLayoutStyle = Infragistics.Win.UltraWinTabs.TabLayoutStyle.SingleRowAutoSize
        UltraTab23.TabPage = Me.tpcTaishaku
        UltraTab23.Text = "貸借対照表"
        UltraTab24.TabPage = Me.tpcSoneki
        UltraTab24.Text = "損益計算書"
        UltraTab25.TabPage = Me.tpcSeizo
        UltraTab25.Text = "製造原価報告書"
        UltraTab1.TabPage = Me.tpcKabunushi
        UltraTab1.Text = "株主資本等変動計算書"
        UltraTab26.TabPage = Me.tpcChuki
        UltraTab26.Text = "個別注記表"
        Me.mstMapping.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab23, UltraTab24, UltraTab25, UltraTab1, UltraTab26})
        Me.mstMapping.TabSize = New System.Drawing.Size(150, 30)
        Me.mstMapping.TabsPerRow = 4
        Me.mstMapping.TabStop = False
        Me.mstMapping.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.mstMapping.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Standard
        '
        'tscTabSharedControls
        '
        Me.tscTabSharedControls.Controls.Add(Me.dgdZaimu)
        Me.tscTabSharedControls.Controls.Add(Me.lblTreeTitle)
        Me.tscTabSharedControls.Controls.Add(Me.treTaxonomy)
        Me.tscTabSharedControls.Controls.Add(Me.gpbTaxonomySearch)
        Me.tscTabSharedControls.Controls.Add(Me.gpbIndustry)
        Me.tscTabSharedControls.Controls.Add(Me.gpbKamokuHenshu)
        Me.tscTabSharedControls.Location = New System.Drawing.Point(-10000, -10000)
        Me.tscTabSharedControls.Name = "tscTabSharedControls"
        Me.tscTabSharedControls.Size = New System.Drawing.Size(998, 468)
        '
        'frmZaiKsCSVKessanshoMappingInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.mstMapping)
        Me.Controls.Add(Me.lblKamokuTaikei)
        Me.Name = "frmZaiKsCSVKessanshoMappingInput"
        Me.Text = "CSV形式決算書引用設定"
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.lblKamokuTaikei, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.mstMapping, 0)
        Me.tpcTaishaku.ResumeLayout(False)
        Me.dgdZaimu.ResumeLayout(False)
        CType(Me.shtTaishaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shtSoneki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shtSeizo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shtKabunushi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shtChuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.treTaxonomy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbTaxonomySearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTaxonomySearch.ResumeLayout(False)
        CType(Me.txtSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbIndustry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbIndustry.ResumeLayout(False)
        CType(Me.cboIndustry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKamokuHenshu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKamokuHenshu.ResumeLayout(False)
        CType(Me.mstMapping, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mstMapping.ResumeLayout(False)
        Me.tscTabSharedControls.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
