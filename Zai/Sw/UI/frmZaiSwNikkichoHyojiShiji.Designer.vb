Partial Public Class frmZaiSwNikkichoHyojiShiji
    Inherits Zai.Fw2.UI.frmZaiFw2HyojiShijiBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSwNikkichoHyojiShiji))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclShoriSettei = New Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ShoriSettei
        Me.cboSearchPatternName = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.uclSearchPattern = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.gpbSort = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.lblHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclDisdlayKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.uclSortNumberKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlSortNumberKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optSortNumberKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSortNumberKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclDisdlayKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclShiwakeMenu = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeMenu
        Me.guiShiwakeGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeGuide
        Me.gbShiborikomi4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.cboImportShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.uclImportShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.gpbColorShiji = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.lblBackColor = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblColorSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblColorKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblColorZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblColorInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclBackColor = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclColorSeikyuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclColorKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclColorZeiritsuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclColorInputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.gpbKeigenZeiColorShiji = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.lblKeigenZeiBackColor = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclKeigenZeiBackColor = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclKeigenZeiColorDisplayKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.lblKeigenZeiColorDisplayKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.FintechImageList = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwFintechImageList(Me.components)
        Me.pnlBaseUserArea.SuspendLayout()
        Me.pnlBaseInput.SuspendLayout()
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
        Me.pnlKessanShiwakeKbn.SuspendLayout()
        Me.pnlKariRonriKbn.SuspendLayout()
        Me.pnlNaibuTorihikiKbn.SuspendLayout()
        Me.pnlDeleteKbn.SuspendLayout()
        CType(Me.gpbShiborikomi2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiborikomi2.SuspendLayout()
        CType(Me.gpbShiborikomi1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiborikomi1.SuspendLayout()
        CType(Me.gpbShiborikomi3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiborikomi3.SuspendLayout()
        CType(Me.txtFromDenpyoMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromDenpyoDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToDenpyoMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToDenpyoDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbTokurei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTokurei.SuspendLayout()
        CType(Me.cmbTokurei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSearchPatternName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbSort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSort.SuspendLayout()
        Me.pnlSortNumberKbn.SuspendLayout()
        CType(Me.gbShiborikomi4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbShiborikomi4.SuspendLayout()
        CType(Me.cboImportShiwake, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbColorShiji, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbColorShiji.SuspendLayout()
        CType(Me.gpbKeigenZeiColorShiji, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKeigenZeiColorShiji.SuspendLayout()
        Me.SuspendLayout()
        '
        'optTekiyoRonriKbn1
        '
        Me.optTekiyoRonriKbn1.Location = New System.Drawing.Point(62, 0)
        '
        'pnlBaseUserArea
        '
        Me.pnlBaseUserArea.Controls.Add(Me.uclShoriSettei)
        Me.pnlBaseUserArea.Controls.Add(Me.cboSearchPatternName)
        Me.pnlBaseUserArea.Controls.Add(Me.uclSearchPattern)
        Me.pnlBaseUserArea.Size = New System.Drawing.Size(1016, 30)
        Me.pnlBaseUserArea.TabIndex = 7
        '
        'pnlBaseInput
        '
        Me.pnlBaseInput.Controls.Add(Me.gpbSort)
        Me.pnlBaseInput.Controls.Add(Me.gpbKeigenZeiColorShiji)
        Me.pnlBaseInput.Controls.Add(Me.gpbColorShiji)
        Me.pnlBaseInput.Controls.Add(Me.gbShiborikomi4)
        Me.pnlBaseInput.Location = New System.Drawing.Point(0, 66)
        Me.pnlBaseInput.Size = New System.Drawing.Size(1016, 475)
        Me.pnlBaseInput.TabIndex = 0
        Me.pnlBaseInput.Controls.SetChildIndex(Me.gbShiborikomi4, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.gpbTokurei, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.gpbShiborikomi3, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.gpbShiborikomi1, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.gpbShiborikomi2, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.gpbColorShiji, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.gpbKeigenZeiColorShiji, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.gpbSort, 0)
        '
        'uclZeiritsuKbn
        '
        Me.uclZeiritsuKbn.Location = New System.Drawing.Point(277, 191)
        Me.uclZeiritsuKbn.TabIndex = 28
        '
        'txtDenpyoNumberFrom
        '
        Me.txtDenpyoNumberFrom.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "", "", "", "")
        Me.txtDenpyoNumberFrom.Location = New System.Drawing.Point(101, 23)
        '
        'uclKazeiKbnFrom
        '
        Me.uclKazeiKbnFrom.Location = New System.Drawing.Point(277, 215)
        '
        'lblBumonCodeFromTo
        '
        Me.lblBumonCodeFromTo.Location = New System.Drawing.Point(253, 143)
        '
        'uclBumonCodeFrom
        '
        Me.uclBumonCodeFrom.IsHiddenCodePlaceholder = False
        Me.uclBumonCodeFrom.IsNullSearch = True
        Me.uclBumonCodeFrom.Location = New System.Drawing.Point(213, 143)
        '
        'cboInputMatchKbn
        '
        Me.cboInputMatchKbn.Location = New System.Drawing.Point(213, 167)
        '
        'cboSeikyuKariKashiKbn
        '
        Me.cboSeikyuKariKashiKbn.Location = New System.Drawing.Point(101, 239)
        '
        'cboKazeiKariKashiKbn
        '
        Me.cboKazeiKariKashiKbn.Location = New System.Drawing.Point(101, 215)
        '
        'cboZeiritsuKariKashiKbn
        '
        Me.cboZeiritsuKariKashiKbn.Location = New System.Drawing.Point(101, 191)
        '
        'cboInputKariKashiKbn
        '
        Me.cboInputKariKashiKbn.Location = New System.Drawing.Point(101, 167)
        '
        'cboBumonKariKashiKbn
        '
        Me.cboBumonKariKashiKbn.Location = New System.Drawing.Point(101, 143)
        '
        'txtTekiyo3
        '
        Me.txtTekiyo3.Location = New System.Drawing.Point(101, 119)
        '
        'txtTekiyo2
        '
        Me.txtTekiyo2.Location = New System.Drawing.Point(101, 95)
        '
        'txtTekiyo1
        '
        Me.txtTekiyo1.Location = New System.Drawing.Point(101, 71)
        '
        'uclZeikomiSanmanKbn
        '
        Me.uclZeikomiSanmanKbn.Location = New System.Drawing.Point(11, 263)
        '
        'uclSeikyuKbn
        '
        Me.uclSeikyuKbn.Location = New System.Drawing.Point(11, 239)
        Me.uclSeikyuKbn.Size = New System.Drawing.Size(85, 20)
        '
        'uclKazeiKbn
        '
        Me.uclKazeiKbn.Location = New System.Drawing.Point(11, 215)
        Me.uclKazeiKbn.Size = New System.Drawing.Size(85, 20)
        '
        'uclZeiritsu
        '
        Me.uclZeiritsu.Location = New System.Drawing.Point(11, 191)
        Me.uclZeiritsu.Size = New System.Drawing.Size(85, 20)
        '
        'uclInputKbn
        '
        Me.uclInputKbn.Location = New System.Drawing.Point(11, 167)
        Me.uclInputKbn.Size = New System.Drawing.Size(85, 20)
        '
        'uclBumonCode
        '
        Me.uclBumonCode.Location = New System.Drawing.Point(11, 143)
        Me.uclBumonCode.Size = New System.Drawing.Size(85, 20)
        '
        'uclTekiyo
        '
        Me.uclTekiyo.Location = New System.Drawing.Point(11, 71)
        Me.uclTekiyo.Size = New System.Drawing.Size(85, 20)
        '
        'uclKingaku
        '
        Me.uclKingaku.Location = New System.Drawing.Point(11, 47)
        Me.uclKingaku.Size = New System.Drawing.Size(85, 20)
        '
        'uclDenpyoNumber
        '
        Me.uclDenpyoNumber.Location = New System.Drawing.Point(11, 23)
        Me.uclDenpyoNumber.Size = New System.Drawing.Size(85, 20)
        '
        'cboZeiritsuMatchKbn
        '
        Me.cboZeiritsuMatchKbn.Location = New System.Drawing.Point(213, 191)
        '
        'cboKazeiMatchKbn
        '
        Me.cboKazeiMatchKbn.Location = New System.Drawing.Point(213, 215)
        '
        'cboSeikyuMatchKbn
        '
        Me.cboSeikyuMatchKbn.Location = New System.Drawing.Point(213, 239)
        '
        'uclBumonCodeTo
        '
        Me.uclBumonCodeTo.Location = New System.Drawing.Point(277, 143)
        '
        'lblKazeiKbnFromTo
        '
        Me.lblKazeiKbnFromTo.Location = New System.Drawing.Point(301, 215)
        '
        'uclKazeiKbnTo
        '
        Me.uclKazeiKbnTo.Location = New System.Drawing.Point(325, 215)
        '
        'lblDenpyoNumberFrom
        '
        Me.lblDenpyoNumberFrom.Location = New System.Drawing.Point(157, 23)
        '
        'lblDenpyoNumberFromTo
        '
        Me.lblDenpyoNumberFromTo.Location = New System.Drawing.Point(181, 23)
        '
        'txtDenpyoNumberTo
        '
        Me.txtDenpyoNumberTo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "", "", "", "")
        Me.txtDenpyoNumberTo.Location = New System.Drawing.Point(205, 23)
        '
        'lblDenpyoNumberTo
        '
        Me.lblDenpyoNumberTo.Location = New System.Drawing.Point(261, 23)
        '
        'txtKingakuFrom
        '
        Me.txtKingakuFrom.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingakuFrom.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingakuFrom.IsUseTenKeyDecimalReplace = True
        Me.txtKingakuFrom.Location = New System.Drawing.Point(101, 47)
        Me.txtKingakuFrom.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        '
        'lblKingakuFromTo
        '
        Me.lblKingakuFromTo.Location = New System.Drawing.Point(253, 47)
        '
        'txtKingakuTo
        '
        Me.txtKingakuTo.IsUseTenKeyDecimalReplace = True
        Me.txtKingakuTo.Location = New System.Drawing.Point(277, 47)
        Me.txtKingakuTo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        '
        'lblKingakuFrom
        '
        Me.lblKingakuFrom.Location = New System.Drawing.Point(229, 47)
        '
        'lblKingakuTo
        '
        Me.lblKingakuTo.Location = New System.Drawing.Point(405, 47)
        '
        'pnlInputKbn
        '
        Me.pnlInputKbn.Location = New System.Drawing.Point(277, 167)
        Me.pnlInputKbn.Size = New System.Drawing.Size(282, 20)
        '
        'pnlZeikomiSanmanKbn
        '
        Me.pnlZeikomiSanmanKbn.Location = New System.Drawing.Point(227, 263)
        Me.pnlZeikomiSanmanKbn.Size = New System.Drawing.Size(329, 46)
        '
        'pnlTekiyoRonriKbn
        '
        Me.pnlTekiyoRonriKbn.Location = New System.Drawing.Point(426, 95)
        Me.pnlTekiyoRonriKbn.Size = New System.Drawing.Size(130, 22)
        '
        'picTekiyo
        '
        Me.picTekiyo.Location = New System.Drawing.Point(398, 71)
        '
        'pnlKessanShiwakeKbn
        '
        Me.pnlKessanShiwakeKbn.Location = New System.Drawing.Point(100, 120)
        '
        'uclKariKamokuHojoFrom
        '
        Me.uclKariKamokuHojoFrom.IsHiddenCodePlaceholder = False
        Me.uclKariKamokuHojoFrom.IsHojoNullSearch = True
        Me.uclKariKamokuHojoFrom.IsObeyUseSpaceHojo = False
        Me.uclKariKamokuHojoFrom.Location = New System.Drawing.Point(100, 72)
        '
        'uclKessanShiwakeKbn
        '
        Me.uclKessanShiwakeKbn.Location = New System.Drawing.Point(10, 120)
        Me.uclKessanShiwakeKbn.Size = New System.Drawing.Size(85, 20)
        '
        'uclKashiKamokuHojo
        '
        Me.uclKashiKamokuHojo.Location = New System.Drawing.Point(10, 96)
        Me.uclKashiKamokuHojo.Size = New System.Drawing.Size(85, 20)
        '
        'uclKariKamokuHojo
        '
        Me.uclKariKamokuHojo.Location = New System.Drawing.Point(10, 72)
        Me.uclKariKamokuHojo.Size = New System.Drawing.Size(85, 20)
        '
        'uclDenpyoDate
        '
        Me.uclDenpyoDate.Location = New System.Drawing.Point(10, 48)
        Me.uclDenpyoDate.Size = New System.Drawing.Size(85, 20)
        '
        'uclKiKbn
        '
        Me.uclKiKbn.Location = New System.Drawing.Point(10, 24)
        Me.uclKiKbn.Size = New System.Drawing.Size(85, 20)
        '
        'lblKariKamokuHojoFromTo
        '
        Me.lblKariKamokuHojoFromTo.Location = New System.Drawing.Point(196, 72)
        '
        'uclKariKamokuHojoTo
        '
        Me.uclKariKamokuHojoTo.IsObeyUseSpaceHojo = False
        Me.uclKariKamokuHojoTo.Location = New System.Drawing.Point(220, 72)
        '
        'uclKashiKamokuHojoFrom
        '
        Me.uclKashiKamokuHojoFrom.IsHiddenCodePlaceholder = False
        Me.uclKashiKamokuHojoFrom.IsHojoNullSearch = True
        Me.uclKashiKamokuHojoFrom.IsObeyUseSpaceHojo = False
        Me.uclKashiKamokuHojoFrom.Location = New System.Drawing.Point(100, 96)
        '
        'lblKashiKamokuHojoFromTo
        '
        Me.lblKashiKamokuHojoFromTo.Location = New System.Drawing.Point(196, 96)
        '
        'uclKashiKamokuHojoTo
        '
        Me.uclKashiKamokuHojoTo.IsObeyUseSpaceHojo = False
        Me.uclKashiKamokuHojoTo.Location = New System.Drawing.Point(220, 96)
        '
        'pnlKariRonriKbn
        '
        Me.pnlKariRonriKbn.Location = New System.Drawing.Point(332, 72)
        '
        'gpbShiborikomi2
        '
        Me.gpbShiborikomi2.Location = New System.Drawing.Point(11, 154)
        Me.gpbShiborikomi2.Size = New System.Drawing.Size(564, 311)
        Me.gpbShiborikomi2.TabIndex = 2
        '
        'gpbShiborikomi1
        '
        Me.gpbShiborikomi1.Location = New System.Drawing.Point(11, 3)
        Me.gpbShiborikomi1.Size = New System.Drawing.Size(512, 150)
        Me.gpbShiborikomi1.TabIndex = 1
        '
        'gpbShiborikomi3
        '
        Me.gpbShiborikomi3.Location = New System.Drawing.Point(536, 3)
        Me.gpbShiborikomi3.Size = New System.Drawing.Size(464, 150)
        Me.gpbShiborikomi3.TabIndex = 3
        '
        'txtFromDenpyoMonth
        '
        Me.txtFromDenpyoMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtFromDenpyoMonth.Location = New System.Drawing.Point(100, 48)
        '
        'lblFromDenpyoMonth
        '
        Me.lblFromDenpyoMonth.Location = New System.Drawing.Point(124, 48)
        '
        'txtFromDenpyoDay
        '
        Me.txtFromDenpyoDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtFromDenpyoDay.Location = New System.Drawing.Point(148, 48)
        '
        'lblFromDenpyoDay
        '
        Me.lblFromDenpyoDay.Location = New System.Drawing.Point(172, 48)
        '
        'lblFromToDenpyoDate
        '
        Me.lblFromToDenpyoDate.Location = New System.Drawing.Point(196, 48)
        '
        'txtToDenpyoMonth
        '
        Me.txtToDenpyoMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtToDenpyoMonth.Location = New System.Drawing.Point(220, 48)
        '
        'lblToDenpyoMonth
        '
        Me.lblToDenpyoMonth.Location = New System.Drawing.Point(244, 48)
        '
        'txtToDenpyoDay
        '
        Me.txtToDenpyoDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtToDenpyoDay.Location = New System.Drawing.Point(268, 48)
        '
        'lblToDenpyoDay
        '
        Me.lblToDenpyoDay.Location = New System.Drawing.Point(292, 48)
        '
        'lblKiKbn
        '
        Me.lblKiKbn.Location = New System.Drawing.Point(100, 24)
        '
        'optInputKbn0
        '
        Me.optInputKbn0.Location = New System.Drawing.Point(82, 0)
        '
        'optInputKbn1
        '
        Me.optInputKbn1.Location = New System.Drawing.Point(141, 0)
        Me.optInputKbn1.Size = New System.Drawing.Size(70, 20)
        '
        'optInputKbn2
        '
        Me.optInputKbn2.Location = New System.Drawing.Point(211, 0)
        Me.optInputKbn2.Size = New System.Drawing.Size(70, 20)
        '
        'cmbSeikyuKbn
        '
        Me.cmbSeikyuKbn.Location = New System.Drawing.Point(277, 239)
        '
        'gpbTokurei
        '
        Me.gpbTokurei.Location = New System.Drawing.Point(618, 204)
        Me.gpbTokurei.Size = New System.Drawing.Size(382, 46)
        Me.gpbTokurei.TabIndex = 5
        '
        'cmbTokurei
        '
        Me.cmbTokurei.Size = New System.Drawing.Size(201, 20)
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Location = New System.Drawing.Point(0, 654)
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F5KeyText = "色分指示"
        Me.uclBaseFunction.F6KeyText = "出力様式"
        Me.uclBaseFunction.F7KeyText = "検索パタ ーン登録"
        Me.uclBaseFunction.F8KeyText = "検索パタ ーン削除"
        Me.uclBaseFunction.Location = New System.Drawing.Point(0, 616)
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Location = New System.Drawing.Point(910, 560)
        Me.btnBaseAffirmation.TabIndex = 6
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.FixGuideString = resources.GetString("uclBaseFixGuide.FixGuideString")
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 541)
        Me.uclBaseFixGuide.TabIndex = 5
        '
        'uclShoriSettei
        '
        Me.uclShoriSettei.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.uclShoriSettei.Location = New System.Drawing.Point(887, 4)
        Me.uclShoriSettei.Name = "uclShoriSettei"
        Me.uclShoriSettei.Size = New System.Drawing.Size(128, 24)
        Me.uclShoriSettei.TabIndex = 2
        Me.uclShoriSettei.TabStop = False
        '
        'cboSearchPatternName
        '
        Me.cboSearchPatternName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboSearchPatternName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSearchPatternName.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboSearchPatternName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboSearchPatternName.Location = New System.Drawing.Point(696, 8)
        Me.cboSearchPatternName.Name = "cboSearchPatternName"
        Me.cboSearchPatternName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboSearchPatternName.Size = New System.Drawing.Size(184, 20)
        Me.cboSearchPatternName.TabIndex = 1
        Me.cboSearchPatternName.Value = ""
        '
        'uclSearchPattern
        '
        Me.uclSearchPattern.Location = New System.Drawing.Point(576, 8)
        Me.uclSearchPattern.Name = "uclSearchPattern"
        Me.uclSearchPattern.Size = New System.Drawing.Size(112, 20)
        Me.uclSearchPattern.TabIndex = 0
        Me.uclSearchPattern.TabStop = False
        Me.uclSearchPattern.Text = "検索パターン"
        '
        'gpbSort
        '
        Me.gpbSort.Controls.Add(Me.lblHyojiName)
        Me.gpbSort.Controls.Add(Me.uclDisdlayKamokuCode)
        Me.gpbSort.Controls.Add(Me.uclSortNumberKbn)
        Me.gpbSort.Controls.Add(Me.pnlSortNumberKbn)
        Me.gpbSort.Controls.Add(Me.uclDisdlayKamoku)
        Me.gpbSort.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbSort.HeaderAppearance = Appearance1
        Me.gpbSort.Location = New System.Drawing.Point(618, 252)
        Me.gpbSort.Name = "gpbSort"
        Me.gpbSort.Size = New System.Drawing.Size(382, 70)
        Me.gpbSort.TabIndex = 6
        Me.gpbSort.Text = "表示項目"
        '
        'lblHyojiName
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblHyojiName.Appearance = Appearance2
        Me.lblHyojiName.Location = New System.Drawing.Point(200, 42)
        Me.lblHyojiName.Name = "lblHyojiName"
        Me.lblHyojiName.Size = New System.Drawing.Size(136, 23)
        Me.lblHyojiName.TabIndex = 7
        '
        'uclDisdlayKamokuCode
        '
        Me.uclDisdlayKamokuCode.GuideData = Nothing
        Me.uclDisdlayKamokuCode.Location = New System.Drawing.Point(152, 43)
        Me.uclDisdlayKamokuCode.Modified = False
        Me.uclDisdlayKamokuCode.Name = "uclDisdlayKamokuCode"
        Me.uclDisdlayKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.uclDisdlayKamokuCode.TabIndex = 6
        '
        'uclSortNumberKbn
        '
        Me.uclSortNumberKbn.Location = New System.Drawing.Point(16, 20)
        Me.uclSortNumberKbn.Name = "uclSortNumberKbn"
        Me.uclSortNumberKbn.Size = New System.Drawing.Size(128, 20)
        Me.uclSortNumberKbn.TabIndex = 5
        Me.uclSortNumberKbn.TabStop = False
        Me.uclSortNumberKbn.Text = "表示順"
        '
        'pnlSortNumberKbn
        '
        Me.pnlSortNumberKbn.Controls.Add(Me.optSortNumberKbn0)
        Me.pnlSortNumberKbn.Controls.Add(Me.optSortNumberKbn1)
        Me.pnlSortNumberKbn.Location = New System.Drawing.Point(152, 20)
        Me.pnlSortNumberKbn.Name = "pnlSortNumberKbn"
        Me.pnlSortNumberKbn.Size = New System.Drawing.Size(160, 20)
        Me.pnlSortNumberKbn.TabIndex = 0
        '
        'optSortNumberKbn0
        '
        Me.optSortNumberKbn0.Checked = True
        Me.optSortNumberKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optSortNumberKbn0.Name = "optSortNumberKbn0"
        Me.optSortNumberKbn0.Size = New System.Drawing.Size(72, 20)
        Me.optSortNumberKbn0.TabIndex = 0
        Me.optSortNumberKbn0.TabStop = True
        Me.optSortNumberKbn0.Text = "日付順"
        '
        'optSortNumberKbn1
        '
        Me.optSortNumberKbn1.Location = New System.Drawing.Point(80, 0)
        Me.optSortNumberKbn1.Name = "optSortNumberKbn1"
        Me.optSortNumberKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optSortNumberKbn1.TabIndex = 1
        Me.optSortNumberKbn1.Text = "入力順"
        '
        'uclDisdlayKamoku
        '
        Me.uclDisdlayKamoku.Location = New System.Drawing.Point(16, 43)
        Me.uclDisdlayKamoku.Name = "uclDisdlayKamoku"
        Me.uclDisdlayKamoku.Size = New System.Drawing.Size(128, 20)
        Me.uclDisdlayKamoku.TabIndex = 5
        Me.uclDisdlayKamoku.TabStop = False
        Me.uclDisdlayKamoku.Text = "合計表示科目"
        '
        'guiShiwakeGuide
        '
        Me.guiShiwakeGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiShiwakeGuide.GuideData = Nothing
        Me.guiShiwakeGuide.GuideFormType = Nothing
        Me.guiShiwakeGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.Temporary
        Me.guiShiwakeGuide.GuidePositionID = Nothing
        Me.guiShiwakeGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiShiwakeGuide.ParentForm = Me
        Me.guiShiwakeGuide.ShiwakeStartCheck = True
        Me.guiShiwakeGuide.TargetControl = Me.txtFromDenpyoMonth
        Me.guiShiwakeGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiShiwakeGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiShiwakeGuide.UserContext = Nothing
        '
        'gbShiborikomi4
        '
        Me.gbShiborikomi4.Controls.Add(Me.cboImportShiwake)
        Me.gbShiborikomi4.Controls.Add(Me.uclImportShiwake)
        Me.gbShiborikomi4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gbShiborikomi4.HeaderAppearance = Appearance3
        Me.gbShiborikomi4.Location = New System.Drawing.Point(618, 154)
        Me.gbShiborikomi4.Name = "gbShiborikomi4"
        Me.gbShiborikomi4.Size = New System.Drawing.Size(382, 46)
        Me.gbShiborikomi4.TabIndex = 4
        Me.gbShiborikomi4.Text = "絞込み項目４"
        '
        'cboImportShiwake
        '
        Me.cboImportShiwake.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboImportShiwake.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.ValueWithSeparator
        Me.cboImportShiwake.Location = New System.Drawing.Point(166, 18)
        Me.cboImportShiwake.Name = "cboImportShiwake"
        Me.cboImportShiwake.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboImportShiwake.Size = New System.Drawing.Size(201, 20)
        Me.cboImportShiwake.TabIndex = 23
        Me.cboImportShiwake.TextBoxStyle = GrapeCity.Win.Input.TextBoxStyle.FormattedText
        Me.cboImportShiwake.Value = ""
        '
        'uclImportShiwake
        '
        Me.uclImportShiwake.Location = New System.Drawing.Point(16, 18)
        Me.uclImportShiwake.Name = "uclImportShiwake"
        Me.uclImportShiwake.Size = New System.Drawing.Size(144, 20)
        Me.uclImportShiwake.TabIndex = 0
        Me.uclImportShiwake.TabStop = False
        Me.uclImportShiwake.Text = "外部取込仕訳検索"
        '
        'gpbColorShiji
        '
        Me.gpbColorShiji.Controls.Add(Me.lblBackColor)
        Me.gpbColorShiji.Controls.Add(Me.lblColorSeikyuKbn)
        Me.gpbColorShiji.Controls.Add(Me.lblColorKazeiKbn)
        Me.gpbColorShiji.Controls.Add(Me.lblColorZeiritsuKbn)
        Me.gpbColorShiji.Controls.Add(Me.lblColorInputKbn)
        Me.gpbColorShiji.Controls.Add(Me.uclBackColor)
        Me.gpbColorShiji.Controls.Add(Me.uclColorSeikyuKbn)
        Me.gpbColorShiji.Controls.Add(Me.uclColorKazeiKbn)
        Me.gpbColorShiji.Controls.Add(Me.uclColorZeiritsuKbn)
        Me.gpbColorShiji.Controls.Add(Me.uclColorInputKbn)
        Me.gpbColorShiji.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbColorShiji.HeaderAppearance = Appearance4
        Me.gpbColorShiji.Location = New System.Drawing.Point(618, 323)
        Me.gpbColorShiji.Name = "gpbColorShiji"
        Me.gpbColorShiji.Size = New System.Drawing.Size(198, 130)
        Me.gpbColorShiji.TabIndex = 7
        Me.gpbColorShiji.Text = "色分表示指示"
        '
        'lblBackColor
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Appearance5.BackColorDisabled = System.Drawing.SystemColors.Control
        Appearance5.BorderColor = System.Drawing.Color.Gray
        Me.lblBackColor.Appearance = Appearance5
        Me.lblBackColor.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBackColor.Location = New System.Drawing.Point(121, 106)
        Me.lblBackColor.Name = "lblBackColor"
        Me.lblBackColor.Size = New System.Drawing.Size(36, 20)
        Me.lblBackColor.TabIndex = 7
        '
        'lblColorSeikyuKbn
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblColorSeikyuKbn.Appearance = Appearance6
        Me.lblColorSeikyuKbn.Location = New System.Drawing.Point(121, 85)
        Me.lblColorSeikyuKbn.Name = "lblColorSeikyuKbn"
        Me.lblColorSeikyuKbn.Size = New System.Drawing.Size(61, 20)
        Me.lblColorSeikyuKbn.TabIndex = 7
        Me.lblColorSeikyuKbn.Text = "指定なし"
        '
        'lblColorKazeiKbn
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblColorKazeiKbn.Appearance = Appearance7
        Me.lblColorKazeiKbn.Location = New System.Drawing.Point(121, 64)
        Me.lblColorKazeiKbn.Name = "lblColorKazeiKbn"
        Me.lblColorKazeiKbn.Size = New System.Drawing.Size(61, 20)
        Me.lblColorKazeiKbn.TabIndex = 7
        Me.lblColorKazeiKbn.Text = "10 ～ 15"
        '
        'lblColorZeiritsuKbn
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblColorZeiritsuKbn.Appearance = Appearance8
        Me.lblColorZeiritsuKbn.Location = New System.Drawing.Point(121, 43)
        Me.lblColorZeiritsuKbn.Name = "lblColorZeiritsuKbn"
        Me.lblColorZeiritsuKbn.Size = New System.Drawing.Size(61, 20)
        Me.lblColorZeiritsuKbn.TabIndex = 7
        Me.lblColorZeiritsuKbn.Text = "10.00%"
        '
        'lblColorInputKbn
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblColorInputKbn.Appearance = Appearance9
        Me.lblColorInputKbn.Location = New System.Drawing.Point(121, 22)
        Me.lblColorInputKbn.Name = "lblColorInputKbn"
        Me.lblColorInputKbn.Size = New System.Drawing.Size(61, 20)
        Me.lblColorInputKbn.TabIndex = 7
        Me.lblColorInputKbn.Text = "指定なし"
        '
        'uclBackColor
        '
        Me.uclBackColor.Location = New System.Drawing.Point(16, 106)
        Me.uclBackColor.Name = "uclBackColor"
        Me.uclBackColor.Size = New System.Drawing.Size(96, 20)
        Me.uclBackColor.TabIndex = 6
        Me.uclBackColor.TabStop = False
        Me.uclBackColor.Text = "背景色"
        '
        'uclColorSeikyuKbn
        '
        Me.uclColorSeikyuKbn.Location = New System.Drawing.Point(16, 85)
        Me.uclColorSeikyuKbn.Name = "uclColorSeikyuKbn"
        Me.uclColorSeikyuKbn.Size = New System.Drawing.Size(96, 20)
        Me.uclColorSeikyuKbn.TabIndex = 6
        Me.uclColorSeikyuKbn.TabStop = False
        Me.uclColorSeikyuKbn.Text = "請求区分"
        '
        'uclColorKazeiKbn
        '
        Me.uclColorKazeiKbn.Location = New System.Drawing.Point(16, 64)
        Me.uclColorKazeiKbn.Name = "uclColorKazeiKbn"
        Me.uclColorKazeiKbn.Size = New System.Drawing.Size(96, 20)
        Me.uclColorKazeiKbn.TabIndex = 6
        Me.uclColorKazeiKbn.TabStop = False
        Me.uclColorKazeiKbn.Text = "課税区分"
        '
        'uclColorZeiritsuKbn
        '
        Me.uclColorZeiritsuKbn.Location = New System.Drawing.Point(16, 43)
        Me.uclColorZeiritsuKbn.Name = "uclColorZeiritsuKbn"
        Me.uclColorZeiritsuKbn.Size = New System.Drawing.Size(96, 20)
        Me.uclColorZeiritsuKbn.TabIndex = 6
        Me.uclColorZeiritsuKbn.TabStop = False
        Me.uclColorZeiritsuKbn.Text = "税率区分"
        '
        'uclColorInputKbn
        '
        Me.uclColorInputKbn.Location = New System.Drawing.Point(16, 22)
        Me.uclColorInputKbn.Name = "uclColorInputKbn"
        Me.uclColorInputKbn.Size = New System.Drawing.Size(96, 20)
        Me.uclColorInputKbn.TabIndex = 6
        Me.uclColorInputKbn.TabStop = False
        Me.uclColorInputKbn.Text = "入力区分"
        '
        'gpbKeigenZeiColorShiji
        '
        Me.gpbKeigenZeiColorShiji.Controls.Add(Me.lblKeigenZeiBackColor)
        Me.gpbKeigenZeiColorShiji.Controls.Add(Me.uclKeigenZeiBackColor)
        Me.gpbKeigenZeiColorShiji.Controls.Add(Me.uclKeigenZeiColorDisplayKbn)
        Me.gpbKeigenZeiColorShiji.Controls.Add(Me.lblKeigenZeiColorDisplayKbn)
        Me.gpbKeigenZeiColorShiji.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance10.ForeColor = System.Drawing.Color.Blue
        Me.gpbKeigenZeiColorShiji.HeaderAppearance = Appearance10
        Me.gpbKeigenZeiColorShiji.Location = New System.Drawing.Point(822, 323)
        Me.gpbKeigenZeiColorShiji.Name = "gpbKeigenZeiColorShiji"
        Me.gpbKeigenZeiColorShiji.Size = New System.Drawing.Size(176, 98)
        Me.gpbKeigenZeiColorShiji.TabIndex = 7
        Me.gpbKeigenZeiColorShiji.Text = "軽減税率取引仕訳    色分表示指示"
        '
        'lblKeigenZeiBackColor
        '
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Appearance11.BackColorDisabled = System.Drawing.SystemColors.Control
        Appearance11.BorderColor = System.Drawing.Color.Gray
        Me.lblKeigenZeiBackColor.Appearance = Appearance11
        Me.lblKeigenZeiBackColor.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeigenZeiBackColor.Location = New System.Drawing.Point(117, 64)
        Me.lblKeigenZeiBackColor.Name = "lblKeigenZeiBackColor"
        Me.lblKeigenZeiBackColor.Size = New System.Drawing.Size(36, 20)
        Me.lblKeigenZeiBackColor.TabIndex = 7
        '
        'uclKeigenZeiBackColor
        '
        Me.uclKeigenZeiBackColor.Location = New System.Drawing.Point(13, 64)
        Me.uclKeigenZeiBackColor.Name = "uclKeigenZeiBackColor"
        Me.uclKeigenZeiBackColor.Size = New System.Drawing.Size(96, 20)
        Me.uclKeigenZeiBackColor.TabIndex = 6
        Me.uclKeigenZeiBackColor.TabStop = False
        Me.uclKeigenZeiBackColor.Text = "背景色"
        '
        'uclKeigenZeiColorDisplayKbn
        '
        Me.uclKeigenZeiColorDisplayKbn.Location = New System.Drawing.Point(13, 40)
        Me.uclKeigenZeiColorDisplayKbn.Name = "uclKeigenZeiColorDisplayKbn"
        Me.uclKeigenZeiColorDisplayKbn.Size = New System.Drawing.Size(96, 20)
        Me.uclKeigenZeiColorDisplayKbn.TabIndex = 6
        Me.uclKeigenZeiColorDisplayKbn.TabStop = False
        Me.uclKeigenZeiColorDisplayKbn.Text = "色分表示"
        '
        'lblKeigenZeiColorDisplayKbn
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKeigenZeiColorDisplayKbn.Appearance = Appearance12
        Me.lblKeigenZeiColorDisplayKbn.Location = New System.Drawing.Point(117, 40)
        Me.lblKeigenZeiColorDisplayKbn.Name = "lblKeigenZeiColorDisplayKbn"
        Me.lblKeigenZeiColorDisplayKbn.Size = New System.Drawing.Size(55, 20)
        Me.lblKeigenZeiColorDisplayKbn.TabIndex = 7
        Me.lblKeigenZeiColorDisplayKbn.Text = "しない"
        '
        'frmZaiSwNikkichoHyojiShiji
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 676)
        Me.Menu = Me.uclShiwakeMenu
        Me.Name = "frmZaiSwNikkichoHyojiShiji"
        Me.Text = "日記帳画面表示指示"
        Me.pnlBaseUserArea.ResumeLayout(False)
        Me.pnlBaseInput.ResumeLayout(False)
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
        Me.pnlKessanShiwakeKbn.ResumeLayout(False)
        Me.pnlKariRonriKbn.ResumeLayout(False)
        Me.pnlNaibuTorihikiKbn.ResumeLayout(False)
        Me.pnlDeleteKbn.ResumeLayout(False)
        CType(Me.gpbShiborikomi2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiborikomi2.ResumeLayout(False)
        CType(Me.gpbShiborikomi1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiborikomi1.ResumeLayout(False)
        CType(Me.gpbShiborikomi3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiborikomi3.ResumeLayout(False)
        CType(Me.txtFromDenpyoMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromDenpyoDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToDenpyoMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToDenpyoDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbTokurei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTokurei.ResumeLayout(False)
        CType(Me.cmbTokurei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSearchPatternName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbSort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSort.ResumeLayout(False)
        Me.pnlSortNumberKbn.ResumeLayout(False)
        CType(Me.gbShiborikomi4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbShiborikomi4.ResumeLayout(False)
        CType(Me.cboImportShiwake, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbColorShiji, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbColorShiji.ResumeLayout(False)
        CType(Me.gpbKeigenZeiColorShiji, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKeigenZeiColorShiji.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


End Class
