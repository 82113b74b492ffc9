Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiSwMotochoHyojiShiji
    Inherits Zai.Fw.UI.frmZaiFwFormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ResPapSettei As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSwMotochoHyojiShiji))
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.cboSearchPatternName = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.uclSearchPattern = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblKiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclFromMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclToMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.lblFromMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblToMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromToMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclKamokuHojo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKamokuHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.lblKamokuHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiKbnHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclBumon = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.uclKessanShiwakeKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKessanShiwakeKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKessanShiwakeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKessanShiwakeKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclMotoChoKinoKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlMotoChoKinoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optMotoChoKinoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optMotoChoKinoKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbSearch = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.cboImportShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.cmbTokurei = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.uclTokurei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cmbSeikyuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSeikyuKbnComboEditor()
        Me.uclImportShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtSearchKaishiZandaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblSearchKaishiZandaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclSearchKaishiZandaka = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlSearchNaibuTorihikiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optSearchNaibuTorihikiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchNaibuTorihikiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchNaibuTorihikiKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclSearchNaibuTorihikiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclNarrowFusen = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwNarrowClipNote()
        Me.uclSearchFusen = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclSearchKakuninMarkName = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKakuninMarkComboEditor()
        Me.uclSearchKakuninMark = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclSearchZeikomiSanmanKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlSearchZeikomiSanmanKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optSearchZeikomiKbn4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchZeikomiKbn3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchZeikomiKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchZeikomiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchZeikomiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclSearchSeikyuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclToSearchKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKazeiKbnTextEditor()
        Me.lblFromToSearchKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclFromSearchKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKazeiKbnTextEditor()
        Me.uclSearchKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclSearchZeiritsuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZeiRitsuKbnComboEditor()
        Me.uclSearchZeiritsu = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlSearchInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optSearchInputKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchInputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchInputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchInputKbnNull = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclSearchInputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtSearchTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclSearchTekiyo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclToSearchBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.uclSearchKingaku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtFromSearchKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblFromToSearchKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtToSearchKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblFromSearchKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblToSearchKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromToSearchBumonCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclFromSearchBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.uclSearchBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlSearchKariKashiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optSearchKariKashiKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchKariKashiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchKariKashiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclFromSearchKamokuHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.uclSearchKamokuHojo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblFromToKariKamokuHojo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclToSearchKamokuHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.txtToSearchMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFromSearchMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblFromSearchMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromSearchDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFromSearchDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblFromToSearchDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblToSearchMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtToSearchDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblToSearchDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclSearchMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtFromSearchDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.uclSearchDenpyoNumber = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblFromSearchDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromToSearchDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtToSearchDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblToSearchDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclShiwakeMenu = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeMenu()
        Me.guiShiwakeGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeGuide()
        Me.lblCaution = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbKeigenZeiColorShiji = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblKeigenZeiBackColor = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclKeigenZeiBackColor = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKeigenZeiColorDisplayKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblKeigenZeiColorDisplayKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbColorShiji = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblBackColor = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblColorSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblColorKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblColorZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblColorInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclBackColor = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclColorSeikyuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclColorKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclColorZeiritsuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclColorInputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.FintechImageList = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwFintechImageList(Me.components)
        Me.uclShoriSettei = New Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ShoriSettei()
        CType(Me.cboSearchPatternName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKessanShiwakeKbn.SuspendLayout()
        Me.pnlMotoChoKinoKbn.SuspendLayout()
        CType(Me.gpbSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSearch.SuspendLayout()
        CType(Me.cboImportShiwake, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTokurei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSearchKaishiZandaka, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSearchNaibuTorihikiKbn.SuspendLayout()
        Me.pnlSearchZeikomiSanmanKbn.SuspendLayout()
        Me.pnlSearchInputKbn.SuspendLayout()
        CType(Me.txtSearchTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromSearchKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToSearchKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSearchKariKashiKbn.SuspendLayout()
        CType(Me.txtToSearchMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromSearchMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromSearchDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToSearchDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromSearchDenpyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToSearchDenpyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKeigenZeiColorShiji, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKeigenZeiColorShiji.SuspendLayout()
        CType(Me.gpbColorShiji, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbColorShiji.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Location = New System.Drawing.Point(0, 653)
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F5KeyText = "色分指示"
        Me.uclBaseFunction.F6KeyText = "出力様式"
        Me.uclBaseFunction.F7KeyText = "検索パタ ーン登録"
        Me.uclBaseFunction.F8KeyText = "検索パタ ーン削除"
        Me.uclBaseFunction.Location = New System.Drawing.Point(0, 615)
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Location = New System.Drawing.Point(898, 578)
        Me.btnBaseAffirmation.TabIndex = 6
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 540)
        '
        'cboSearchPatternName
        '
        Me.cboSearchPatternName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.cboSearchPatternName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSearchPatternName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboSearchPatternName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboSearchPatternName.Location = New System.Drawing.Point(680, 38)
        Me.cboSearchPatternName.Name = "cboSearchPatternName"
        Me.cboSearchPatternName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Confirm, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.cboSearchPatternName.Size = New System.Drawing.Size(184, 20)
        Me.cboSearchPatternName.TabIndex = 7
        Me.cboSearchPatternName.Value = ""
        '
        'uclSearchPattern
        '
        Me.uclSearchPattern.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchPattern.Location = New System.Drawing.Point(560, 38)
        Me.uclSearchPattern.Name = "uclSearchPattern"
        Me.uclSearchPattern.Size = New System.Drawing.Size(112, 24)
        Me.uclSearchPattern.TabIndex = 64
        Me.uclSearchPattern.TabStop = False
        Me.uclSearchPattern.Text = "検索パターン"
        '
        'lblKiKbn
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKiKbn.Appearance = Appearance4
        Me.lblKiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKiKbn.Location = New System.Drawing.Point(136, 88)
        Me.lblKiKbn.Name = "lblKiKbn"
        Me.lblKiKbn.Size = New System.Drawing.Size(40, 20)
        Me.lblKiKbn.TabIndex = 66
        '
        'uclMonth
        '
        Me.uclMonth.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclMonth.Location = New System.Drawing.Point(24, 120)
        Me.uclMonth.Name = "uclMonth"
        Me.uclMonth.Size = New System.Drawing.Size(104, 24)
        Me.uclMonth.TabIndex = 67
        Me.uclMonth.TabStop = False
        Me.uclMonth.Text = "表示月"
        '
        'uclKiKbn
        '
        Me.uclKiKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKiKbn.Location = New System.Drawing.Point(24, 88)
        Me.uclKiKbn.Name = "uclKiKbn"
        Me.uclKiKbn.Size = New System.Drawing.Size(104, 24)
        Me.uclKiKbn.TabIndex = 65
        Me.uclKiKbn.TabStop = False
        Me.uclKiKbn.Text = "出力区分"
        '
        'uclFromMonth
        '
        Me.uclFromMonth.GuideData = Nothing
        Me.uclFromMonth.Location = New System.Drawing.Point(136, 120)
        Me.uclFromMonth.Modified = False
        Me.uclFromMonth.Name = "uclFromMonth"
        Me.uclFromMonth.ShiwakeStartCheck = True
        Me.uclFromMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclFromMonth.TabIndex = 8
        Me.uclFromMonth.Value = Nothing
        '
        'uclToMonth
        '
        Me.uclToMonth.GuideData = Nothing
        Me.uclToMonth.Location = New System.Drawing.Point(208, 120)
        Me.uclToMonth.Modified = False
        Me.uclToMonth.Name = "uclToMonth"
        Me.uclToMonth.ShiwakeStartCheck = True
        Me.uclToMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclToMonth.TabIndex = 9
        Me.uclToMonth.Value = Nothing
        '
        'lblFromMonth
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblFromMonth.Appearance = Appearance5
        Me.lblFromMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromMonth.Location = New System.Drawing.Point(160, 120)
        Me.lblFromMonth.Name = "lblFromMonth"
        Me.lblFromMonth.Size = New System.Drawing.Size(24, 20)
        Me.lblFromMonth.TabIndex = 70
        Me.lblFromMonth.Text = "月"
        '
        'lblToMonth
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblToMonth.Appearance = Appearance6
        Me.lblToMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToMonth.Location = New System.Drawing.Point(232, 120)
        Me.lblToMonth.Name = "lblToMonth"
        Me.lblToMonth.Size = New System.Drawing.Size(24, 20)
        Me.lblToMonth.TabIndex = 71
        Me.lblToMonth.Text = "月"
        '
        'lblFromToMonth
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblFromToMonth.Appearance = Appearance7
        Me.lblFromToMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromToMonth.Location = New System.Drawing.Point(184, 120)
        Me.lblFromToMonth.Name = "lblFromToMonth"
        Me.lblFromToMonth.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToMonth.TabIndex = 72
        Me.lblFromToMonth.Text = "～"
        '
        'uclKamokuHojo
        '
        Me.uclKamokuHojo.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKamokuHojo.Location = New System.Drawing.Point(24, 152)
        Me.uclKamokuHojo.Name = "uclKamokuHojo"
        Me.uclKamokuHojo.Size = New System.Drawing.Size(104, 24)
        Me.uclKamokuHojo.TabIndex = 73
        Me.uclKamokuHojo.TabStop = False
        Me.uclKamokuHojo.Text = "表示科目"
        '
        'uclKamokuHojoCode
        '
        Me.uclKamokuHojoCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclKamokuHojoCode.HojoGuideData = Nothing
        Me.uclKamokuHojoCode.HojoModified = False
        Me.uclKamokuHojoCode.IsObeyUseSpaceHojo = False
        Me.uclKamokuHojoCode.KamokuGuideData = Nothing
        Me.uclKamokuHojoCode.KamokuModified = False
        Me.uclKamokuHojoCode.Location = New System.Drawing.Point(136, 152)
        Me.uclKamokuHojoCode.Name = "uclKamokuHojoCode"
        Me.uclKamokuHojoCode.Size = New System.Drawing.Size(96, 20)
        Me.uclKamokuHojoCode.TabIndex = 0
        '
        'lblKamokuHyojiName
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKamokuHyojiName.Appearance = Appearance1
        Me.lblKamokuHyojiName.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamokuHyojiName.Location = New System.Drawing.Point(240, 152)
        Me.lblKamokuHyojiName.Name = "lblKamokuHyojiName"
        Me.lblKamokuHyojiName.Size = New System.Drawing.Size(120, 20)
        Me.lblKamokuHyojiName.TabIndex = 75
        '
        'lblKazeiKbnHyojiName
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKazeiKbnHyojiName.Appearance = Appearance2
        Me.lblKazeiKbnHyojiName.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiKbnHyojiName.Location = New System.Drawing.Point(360, 152)
        Me.lblKazeiKbnHyojiName.Name = "lblKazeiKbnHyojiName"
        Me.lblKazeiKbnHyojiName.Size = New System.Drawing.Size(160, 20)
        Me.lblKazeiKbnHyojiName.TabIndex = 76
        '
        'uclBumon
        '
        Me.uclBumon.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBumon.Location = New System.Drawing.Point(24, 184)
        Me.uclBumon.Name = "uclBumon"
        Me.uclBumon.Size = New System.Drawing.Size(104, 24)
        Me.uclBumon.TabIndex = 77
        Me.uclBumon.TabStop = False
        Me.uclBumon.Text = "表示部門"
        '
        'uclBumonCode
        '
        Me.uclBumonCode.BumonLevel = 0
        Me.uclBumonCode.GuideData = Nothing
        Me.uclBumonCode.IsHasseiBumon = False
        Me.uclBumonCode.IsKyotsuhiBumon = False
        Me.uclBumonCode.IsNinniShukeisaki = False
        Me.uclBumonCode.Location = New System.Drawing.Point(136, 184)
        Me.uclBumonCode.Modified = False
        Me.uclBumonCode.Name = "uclBumonCode"
        Me.uclBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclBumonCode.TabIndex = 1
        '
        'uclKessanShiwakeKbn
        '
        Me.uclKessanShiwakeKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKessanShiwakeKbn.Location = New System.Drawing.Point(24, 216)
        Me.uclKessanShiwakeKbn.Name = "uclKessanShiwakeKbn"
        Me.uclKessanShiwakeKbn.Size = New System.Drawing.Size(104, 24)
        Me.uclKessanShiwakeKbn.TabIndex = 79
        Me.uclKessanShiwakeKbn.TabStop = False
        Me.uclKessanShiwakeKbn.Text = "決算仕訳"
        '
        'pnlKessanShiwakeKbn
        '
        Me.pnlKessanShiwakeKbn.Controls.Add(Me.optKessanShiwakeKbn1)
        Me.pnlKessanShiwakeKbn.Controls.Add(Me.optKessanShiwakeKbn0)
        Me.pnlKessanShiwakeKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKessanShiwakeKbn.Location = New System.Drawing.Point(136, 216)
        Me.pnlKessanShiwakeKbn.Name = "pnlKessanShiwakeKbn"
        Me.pnlKessanShiwakeKbn.Size = New System.Drawing.Size(216, 20)
        Me.pnlKessanShiwakeKbn.TabIndex = 2
        '
        'optKessanShiwakeKbn1
        '
        Me.optKessanShiwakeKbn1.Location = New System.Drawing.Point(96, 0)
        Me.optKessanShiwakeKbn1.Name = "optKessanShiwakeKbn1"
        Me.optKessanShiwakeKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optKessanShiwakeKbn1.TabIndex = 1
        Me.optKessanShiwakeKbn1.Text = "含まない"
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
        'uclMotoChoKinoKbn
        '
        Me.uclMotoChoKinoKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclMotoChoKinoKbn.Location = New System.Drawing.Point(24, 248)
        Me.uclMotoChoKinoKbn.Name = "uclMotoChoKinoKbn"
        Me.uclMotoChoKinoKbn.Size = New System.Drawing.Size(104, 24)
        Me.uclMotoChoKinoKbn.TabIndex = 81
        Me.uclMotoChoKinoKbn.TabStop = False
        Me.uclMotoChoKinoKbn.Text = "元帳機能"
        '
        'pnlMotoChoKinoKbn
        '
        Me.pnlMotoChoKinoKbn.Controls.Add(Me.optMotoChoKinoKbn1)
        Me.pnlMotoChoKinoKbn.Controls.Add(Me.optMotoChoKinoKbn0)
        Me.pnlMotoChoKinoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlMotoChoKinoKbn.Location = New System.Drawing.Point(136, 248)
        Me.pnlMotoChoKinoKbn.Name = "pnlMotoChoKinoKbn"
        Me.pnlMotoChoKinoKbn.Size = New System.Drawing.Size(216, 20)
        Me.pnlMotoChoKinoKbn.TabIndex = 3
        '
        'optMotoChoKinoKbn1
        '
        Me.optMotoChoKinoKbn1.Location = New System.Drawing.Point(96, 0)
        Me.optMotoChoKinoKbn1.Name = "optMotoChoKinoKbn1"
        Me.optMotoChoKinoKbn1.Size = New System.Drawing.Size(88, 20)
        Me.optMotoChoKinoKbn1.TabIndex = 1
        Me.optMotoChoKinoKbn1.Text = "検索元帳"
        '
        'optMotoChoKinoKbn0
        '
        Me.optMotoChoKinoKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optMotoChoKinoKbn0.Name = "optMotoChoKinoKbn0"
        Me.optMotoChoKinoKbn0.Size = New System.Drawing.Size(88, 20)
        Me.optMotoChoKinoKbn0.TabIndex = 0
        Me.optMotoChoKinoKbn0.Text = "元帳画面"
        '
        'gpbSearch
        '
        Me.gpbSearch.Controls.Add(Me.cboImportShiwake)
        Me.gpbSearch.Controls.Add(Me.cmbTokurei)
        Me.gpbSearch.Controls.Add(Me.uclTokurei)
        Me.gpbSearch.Controls.Add(Me.cmbSeikyuKbn)
        Me.gpbSearch.Controls.Add(Me.uclImportShiwake)
        Me.gpbSearch.Controls.Add(Me.txtSearchKaishiZandaka)
        Me.gpbSearch.Controls.Add(Me.lblSearchKaishiZandaka)
        Me.gpbSearch.Controls.Add(Me.uclSearchKaishiZandaka)
        Me.gpbSearch.Controls.Add(Me.pnlSearchNaibuTorihikiKbn)
        Me.gpbSearch.Controls.Add(Me.uclSearchNaibuTorihikiKbn)
        Me.gpbSearch.Controls.Add(Me.uclNarrowFusen)
        Me.gpbSearch.Controls.Add(Me.uclSearchFusen)
        Me.gpbSearch.Controls.Add(Me.uclSearchKakuninMarkName)
        Me.gpbSearch.Controls.Add(Me.uclSearchKakuninMark)
        Me.gpbSearch.Controls.Add(Me.uclSearchZeikomiSanmanKbn)
        Me.gpbSearch.Controls.Add(Me.pnlSearchZeikomiSanmanKbn)
        Me.gpbSearch.Controls.Add(Me.uclSearchSeikyuKbn)
        Me.gpbSearch.Controls.Add(Me.uclToSearchKazeiKbn)
        Me.gpbSearch.Controls.Add(Me.lblFromToSearchKazeiKbn)
        Me.gpbSearch.Controls.Add(Me.uclFromSearchKazeiKbn)
        Me.gpbSearch.Controls.Add(Me.uclSearchKazeiKbn)
        Me.gpbSearch.Controls.Add(Me.uclSearchZeiritsuKbn)
        Me.gpbSearch.Controls.Add(Me.uclSearchZeiritsu)
        Me.gpbSearch.Controls.Add(Me.pnlSearchInputKbn)
        Me.gpbSearch.Controls.Add(Me.uclSearchInputKbn)
        Me.gpbSearch.Controls.Add(Me.txtSearchTekiyo)
        Me.gpbSearch.Controls.Add(Me.uclSearchTekiyo)
        Me.gpbSearch.Controls.Add(Me.uclToSearchBumonCode)
        Me.gpbSearch.Controls.Add(Me.uclSearchKingaku)
        Me.gpbSearch.Controls.Add(Me.txtFromSearchKingaku)
        Me.gpbSearch.Controls.Add(Me.lblFromToSearchKingaku)
        Me.gpbSearch.Controls.Add(Me.txtToSearchKingaku)
        Me.gpbSearch.Controls.Add(Me.lblFromSearchKingaku)
        Me.gpbSearch.Controls.Add(Me.lblToSearchKingaku)
        Me.gpbSearch.Controls.Add(Me.lblFromToSearchBumonCode)
        Me.gpbSearch.Controls.Add(Me.uclFromSearchBumonCode)
        Me.gpbSearch.Controls.Add(Me.uclSearchBumonCode)
        Me.gpbSearch.Controls.Add(Me.pnlSearchKariKashiKbn)
        Me.gpbSearch.Controls.Add(Me.uclFromSearchKamokuHojoCode)
        Me.gpbSearch.Controls.Add(Me.uclSearchKamokuHojo)
        Me.gpbSearch.Controls.Add(Me.lblFromToKariKamokuHojo)
        Me.gpbSearch.Controls.Add(Me.uclToSearchKamokuHojoCode)
        Me.gpbSearch.Controls.Add(Me.txtToSearchMonth)
        Me.gpbSearch.Controls.Add(Me.txtFromSearchMonth)
        Me.gpbSearch.Controls.Add(Me.lblFromSearchMonth)
        Me.gpbSearch.Controls.Add(Me.lblFromSearchDay)
        Me.gpbSearch.Controls.Add(Me.txtFromSearchDay)
        Me.gpbSearch.Controls.Add(Me.lblFromToSearchDate)
        Me.gpbSearch.Controls.Add(Me.lblToSearchMonth)
        Me.gpbSearch.Controls.Add(Me.txtToSearchDay)
        Me.gpbSearch.Controls.Add(Me.lblToSearchDay)
        Me.gpbSearch.Controls.Add(Me.uclSearchMonth)
        Me.gpbSearch.Controls.Add(Me.txtFromSearchDenpyoNumber)
        Me.gpbSearch.Controls.Add(Me.uclSearchDenpyoNumber)
        Me.gpbSearch.Controls.Add(Me.lblFromSearchDenpyoNumber)
        Me.gpbSearch.Controls.Add(Me.lblFromToSearchDenpyoNumber)
        Me.gpbSearch.Controls.Add(Me.txtToSearchDenpyoNumber)
        Me.gpbSearch.Controls.Add(Me.lblToSearchDenpyoNumber)
        Me.gpbSearch.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance39.ForeColor = System.Drawing.Color.Blue
        Me.gpbSearch.HeaderAppearance = Appearance39
        Me.gpbSearch.Location = New System.Drawing.Point(520, 65)
        Me.gpbSearch.Name = "gpbSearch"
        Me.gpbSearch.Size = New System.Drawing.Size(484, 462)
        Me.gpbSearch.TabIndex = 4
        Me.gpbSearch.Text = "検索元帳指示"
        '
        'cboImportShiwake
        '
        Me.cboImportShiwake.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboImportShiwake.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.UserView
        Me.cboImportShiwake.Location = New System.Drawing.Point(146, 389)
        Me.cboImportShiwake.Name = "cboImportShiwake"
        Me.cboImportShiwake.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Confirm, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.cboImportShiwake.Size = New System.Drawing.Size(200, 20)
        Me.cboImportShiwake.TabIndex = 25
        Me.cboImportShiwake.TextBoxStyle = GrapeCity.Win.Input.TextBoxStyle.Spring
        Me.cboImportShiwake.Value = ""
        '
        'cmbTokurei
        '
        Me.cmbTokurei.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.cmbTokurei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTokurei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTokurei.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbTokurei.Location = New System.Drawing.Point(146, 412)
        Me.cmbTokurei.MaxDropDownItems = 16
        Me.cmbTokurei.Name = "cmbTokurei"
        Me.cmbTokurei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Confirm, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.cmbTokurei.Size = New System.Drawing.Size(200, 20)
        Me.cmbTokurei.TabIndex = 26
        Me.cmbTokurei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cmbTokurei.Value = ""
        '
        'uclTokurei
        '
        Me.uclTokurei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTokurei.Location = New System.Drawing.Point(8, 413)
        Me.uclTokurei.Name = "uclTokurei"
        Me.uclTokurei.Size = New System.Drawing.Size(132, 20)
        Me.uclTokurei.TabIndex = 94
        Me.uclTokurei.TabStop = False
        Me.uclTokurei.Text = "帳簿のみ保存の特例"
        '
        'cmbSeikyuKbn
        '
        Me.cmbSeikyuKbn.IsMaster = True
        Me.cmbSeikyuKbn.Location = New System.Drawing.Point(134, 235)
        Me.cmbSeikyuKbn.Modified = False
        Me.cmbSeikyuKbn.Name = "cmbSeikyuKbn"
        Me.cmbSeikyuKbn.SelectedItem = Nothing
        Me.cmbSeikyuKbn.SelectedText = Nothing
        Me.cmbSeikyuKbn.Size = New System.Drawing.Size(83, 20)
        Me.cmbSeikyuKbn.TabIndex = 18
        Me.cmbSeikyuKbn.TargetDate = New Date(CType(0, Long))
        '
        'uclImportShiwake
        '
        Me.uclImportShiwake.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclImportShiwake.Location = New System.Drawing.Point(8, 389)
        Me.uclImportShiwake.Name = "uclImportShiwake"
        Me.uclImportShiwake.Size = New System.Drawing.Size(132, 20)
        Me.uclImportShiwake.TabIndex = 91
        Me.uclImportShiwake.TabStop = False
        Me.uclImportShiwake.Text = "外部取込仕訳検索"
        '
        'txtSearchKaishiZandaka
        '
        Me.txtSearchKaishiZandaka.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSearchKaishiZandaka.ClearAction = GrapeCity.Win.Input.ClearAction.NullWhenEmpty
        Me.txtSearchKaishiZandaka.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSearchKaishiZandaka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSearchKaishiZandaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSearchKaishiZandaka.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSearchKaishiZandaka.IsUseTenKeyDecimalReplace = True
        Me.txtSearchKaishiZandaka.Location = New System.Drawing.Point(146, 435)
        Me.txtSearchKaishiZandaka.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSearchKaishiZandaka.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSearchKaishiZandaka.Name = "txtSearchKaishiZandaka"
        Me.txtSearchKaishiZandaka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Add), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Subtract), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Multiply), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Divide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Confirm, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtSearchKaishiZandaka.Size = New System.Drawing.Size(152, 20)
        Me.txtSearchKaishiZandaka.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSearchKaishiZandaka.TabIndex = 27
        Me.txtSearchKaishiZandaka.Value = Nothing
        '
        'lblSearchKaishiZandaka
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblSearchKaishiZandaka.Appearance = Appearance8
        Me.lblSearchKaishiZandaka.Location = New System.Drawing.Point(298, 435)
        Me.lblSearchKaishiZandaka.Name = "lblSearchKaishiZandaka"
        Me.lblSearchKaishiZandaka.Size = New System.Drawing.Size(24, 20)
        Me.lblSearchKaishiZandaka.TabIndex = 90
        Me.lblSearchKaishiZandaka.Text = "円"
        '
        'uclSearchKaishiZandaka
        '
        Me.uclSearchKaishiZandaka.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchKaishiZandaka.Location = New System.Drawing.Point(8, 435)
        Me.uclSearchKaishiZandaka.Name = "uclSearchKaishiZandaka"
        Me.uclSearchKaishiZandaka.Size = New System.Drawing.Size(132, 20)
        Me.uclSearchKaishiZandaka.TabIndex = 88
        Me.uclSearchKaishiZandaka.TabStop = False
        Me.uclSearchKaishiZandaka.Text = "開始残高"
        '
        'pnlSearchNaibuTorihikiKbn
        '
        Me.pnlSearchNaibuTorihikiKbn.Controls.Add(Me.optSearchNaibuTorihikiKbn0)
        Me.pnlSearchNaibuTorihikiKbn.Controls.Add(Me.optSearchNaibuTorihikiKbn1)
        Me.pnlSearchNaibuTorihikiKbn.Controls.Add(Me.optSearchNaibuTorihikiKbn2)
        Me.pnlSearchNaibuTorihikiKbn.Location = New System.Drawing.Point(146, 364)
        Me.pnlSearchNaibuTorihikiKbn.Name = "pnlSearchNaibuTorihikiKbn"
        Me.pnlSearchNaibuTorihikiKbn.Size = New System.Drawing.Size(304, 20)
        Me.pnlSearchNaibuTorihikiKbn.TabIndex = 22
        '
        'optSearchNaibuTorihikiKbn0
        '
        Me.optSearchNaibuTorihikiKbn0.Checked = True
        Me.optSearchNaibuTorihikiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optSearchNaibuTorihikiKbn0.Name = "optSearchNaibuTorihikiKbn0"
        Me.optSearchNaibuTorihikiKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optSearchNaibuTorihikiKbn0.TabIndex = 0
        Me.optSearchNaibuTorihikiKbn0.TabStop = True
        Me.optSearchNaibuTorihikiKbn0.Text = "含む"
        '
        'optSearchNaibuTorihikiKbn1
        '
        Me.optSearchNaibuTorihikiKbn1.Location = New System.Drawing.Point(72, 0)
        Me.optSearchNaibuTorihikiKbn1.Name = "optSearchNaibuTorihikiKbn1"
        Me.optSearchNaibuTorihikiKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optSearchNaibuTorihikiKbn1.TabIndex = 1
        Me.optSearchNaibuTorihikiKbn1.Text = "含まない"
        '
        'optSearchNaibuTorihikiKbn2
        '
        Me.optSearchNaibuTorihikiKbn2.Location = New System.Drawing.Point(176, 0)
        Me.optSearchNaibuTorihikiKbn2.Name = "optSearchNaibuTorihikiKbn2"
        Me.optSearchNaibuTorihikiKbn2.Size = New System.Drawing.Size(112, 20)
        Me.optSearchNaibuTorihikiKbn2.TabIndex = 2
        Me.optSearchNaibuTorihikiKbn2.Text = "内部取引のみ"
        '
        'uclSearchNaibuTorihikiKbn
        '
        Me.uclSearchNaibuTorihikiKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchNaibuTorihikiKbn.Location = New System.Drawing.Point(8, 364)
        Me.uclSearchNaibuTorihikiKbn.Name = "uclSearchNaibuTorihikiKbn"
        Me.uclSearchNaibuTorihikiKbn.Size = New System.Drawing.Size(132, 20)
        Me.uclSearchNaibuTorihikiKbn.TabIndex = 86
        Me.uclSearchNaibuTorihikiKbn.TabStop = False
        Me.uclSearchNaibuTorihikiKbn.Text = "内部取引"
        '
        'uclNarrowFusen
        '
        Me.uclNarrowFusen.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.uclNarrowFusen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclNarrowFusen.InputText = ""
        Me.uclNarrowFusen.Location = New System.Drawing.Point(146, 322)
        Me.uclNarrowFusen.Name = "uclNarrowFusen"
        Me.uclNarrowFusen.Size = New System.Drawing.Size(330, 41)
        Me.uclNarrowFusen.TabIndex = 21
        '
        'uclSearchFusen
        '
        Me.uclSearchFusen.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchFusen.Location = New System.Drawing.Point(8, 323)
        Me.uclSearchFusen.Name = "uclSearchFusen"
        Me.uclSearchFusen.Size = New System.Drawing.Size(132, 20)
        Me.uclSearchFusen.TabIndex = 84
        Me.uclSearchFusen.TabStop = False
        Me.uclSearchFusen.Text = "付箋紙"
        '
        'uclSearchKakuninMarkName
        '
        Me.uclSearchKakuninMarkName.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclSearchKakuninMarkName.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclSearchKakuninMarkName.Location = New System.Drawing.Point(146, 301)
        Me.uclSearchKakuninMarkName.Modified = False
        Me.uclSearchKakuninMarkName.Name = "uclSearchKakuninMarkName"
        Me.uclSearchKakuninMarkName.SelectedItem = Nothing
        Me.uclSearchKakuninMarkName.SelectedText = Nothing
        Me.uclSearchKakuninMarkName.Size = New System.Drawing.Size(56, 20)
        Me.uclSearchKakuninMarkName.TabIndex = 20
        '
        'uclSearchKakuninMark
        '
        Me.uclSearchKakuninMark.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchKakuninMark.Location = New System.Drawing.Point(8, 301)
        Me.uclSearchKakuninMark.Name = "uclSearchKakuninMark"
        Me.uclSearchKakuninMark.Size = New System.Drawing.Size(132, 20)
        Me.uclSearchKakuninMark.TabIndex = 82
        Me.uclSearchKakuninMark.TabStop = False
        Me.uclSearchKakuninMark.Text = "確認マーク"
        '
        'uclSearchZeikomiSanmanKbn
        '
        Me.uclSearchZeikomiSanmanKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchZeikomiSanmanKbn.Location = New System.Drawing.Point(8, 258)
        Me.uclSearchZeikomiSanmanKbn.Name = "uclSearchZeikomiSanmanKbn"
        Me.uclSearchZeikomiSanmanKbn.Size = New System.Drawing.Size(166, 20)
        Me.uclSearchZeikomiSanmanKbn.TabIndex = 80
        Me.uclSearchZeikomiSanmanKbn.TabStop = False
        Me.uclSearchZeikomiSanmanKbn.Text = "税込み金額の伝票検索"
        '
        'pnlSearchZeikomiSanmanKbn
        '
        Me.pnlSearchZeikomiSanmanKbn.Controls.Add(Me.optSearchZeikomiKbn4)
        Me.pnlSearchZeikomiSanmanKbn.Controls.Add(Me.optSearchZeikomiKbn3)
        Me.pnlSearchZeikomiSanmanKbn.Controls.Add(Me.optSearchZeikomiKbn2)
        Me.pnlSearchZeikomiSanmanKbn.Controls.Add(Me.optSearchZeikomiKbn0)
        Me.pnlSearchZeikomiSanmanKbn.Controls.Add(Me.optSearchZeikomiKbn1)
        Me.pnlSearchZeikomiSanmanKbn.Location = New System.Drawing.Point(180, 258)
        Me.pnlSearchZeikomiSanmanKbn.Name = "pnlSearchZeikomiSanmanKbn"
        Me.pnlSearchZeikomiSanmanKbn.Size = New System.Drawing.Size(298, 44)
        Me.pnlSearchZeikomiSanmanKbn.TabIndex = 19
        '
        'optSearchZeikomiKbn4
        '
        Me.optSearchZeikomiKbn4.Location = New System.Drawing.Point(194, 21)
        Me.optSearchZeikomiKbn4.Name = "optSearchZeikomiKbn4"
        Me.optSearchZeikomiKbn4.Size = New System.Drawing.Size(96, 20)
        Me.optSearchZeikomiKbn4.TabIndex = 4
        Me.optSearchZeikomiKbn4.Text = "３万円以上"
        '
        'optSearchZeikomiKbn3
        '
        Me.optSearchZeikomiKbn3.Location = New System.Drawing.Point(80, 21)
        Me.optSearchZeikomiKbn3.Name = "optSearchZeikomiKbn3"
        Me.optSearchZeikomiKbn3.Size = New System.Drawing.Size(96, 20)
        Me.optSearchZeikomiKbn3.TabIndex = 3
        Me.optSearchZeikomiKbn3.Text = "３万円未満"
        '
        'optSearchZeikomiKbn2
        '
        Me.optSearchZeikomiKbn2.Location = New System.Drawing.Point(194, 0)
        Me.optSearchZeikomiKbn2.Name = "optSearchZeikomiKbn2"
        Me.optSearchZeikomiKbn2.Size = New System.Drawing.Size(96, 20)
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
        Me.optSearchZeikomiKbn1.Location = New System.Drawing.Point(80, 0)
        Me.optSearchZeikomiKbn1.Name = "optSearchZeikomiKbn1"
        Me.optSearchZeikomiKbn1.Size = New System.Drawing.Size(96, 20)
        Me.optSearchZeikomiKbn1.TabIndex = 1
        Me.optSearchZeikomiKbn1.Text = "１万円未満"
        '
        'uclSearchSeikyuKbn
        '
        Me.uclSearchSeikyuKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchSeikyuKbn.Location = New System.Drawing.Point(8, 233)
        Me.uclSearchSeikyuKbn.Name = "uclSearchSeikyuKbn"
        Me.uclSearchSeikyuKbn.Size = New System.Drawing.Size(118, 24)
        Me.uclSearchSeikyuKbn.TabIndex = 78
        Me.uclSearchSeikyuKbn.TabStop = False
        Me.uclSearchSeikyuKbn.Text = "請求区分"
        '
        'uclToSearchKazeiKbn
        '
        Me.uclToSearchKazeiKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uclToSearchKazeiKbn.GuideData = Nothing
        Me.uclToSearchKazeiKbn.GuideType = "0"
        Me.uclToSearchKazeiKbn.KazeiType = "0"
        Me.uclToSearchKazeiKbn.Location = New System.Drawing.Point(190, 213)
        Me.uclToSearchKazeiKbn.Modified = False
        Me.uclToSearchKazeiKbn.Name = "uclToSearchKazeiKbn"
        Me.uclToSearchKazeiKbn.Size = New System.Drawing.Size(24, 20)
        Me.uclToSearchKazeiKbn.TabIndex = 17
        Me.uclToSearchKazeiKbn.Value = Nothing
        '
        'lblFromToSearchKazeiKbn
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblFromToSearchKazeiKbn.Appearance = Appearance9
        Me.lblFromToSearchKazeiKbn.Location = New System.Drawing.Point(162, 213)
        Me.lblFromToSearchKazeiKbn.Name = "lblFromToSearchKazeiKbn"
        Me.lblFromToSearchKazeiKbn.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToSearchKazeiKbn.TabIndex = 76
        Me.lblFromToSearchKazeiKbn.Text = "～"
        '
        'uclFromSearchKazeiKbn
        '
        Me.uclFromSearchKazeiKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uclFromSearchKazeiKbn.GuideData = Nothing
        Me.uclFromSearchKazeiKbn.GuideType = "0"
        Me.uclFromSearchKazeiKbn.KazeiType = "0"
        Me.uclFromSearchKazeiKbn.Location = New System.Drawing.Point(134, 213)
        Me.uclFromSearchKazeiKbn.Modified = False
        Me.uclFromSearchKazeiKbn.Name = "uclFromSearchKazeiKbn"
        Me.uclFromSearchKazeiKbn.Size = New System.Drawing.Size(24, 20)
        Me.uclFromSearchKazeiKbn.TabIndex = 16
        Me.uclFromSearchKazeiKbn.Value = Nothing
        '
        'uclSearchKazeiKbn
        '
        Me.uclSearchKazeiKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchKazeiKbn.Location = New System.Drawing.Point(8, 213)
        Me.uclSearchKazeiKbn.Name = "uclSearchKazeiKbn"
        Me.uclSearchKazeiKbn.Size = New System.Drawing.Size(118, 20)
        Me.uclSearchKazeiKbn.TabIndex = 43
        Me.uclSearchKazeiKbn.TabStop = False
        Me.uclSearchKazeiKbn.Text = "課税区分"
        '
        'uclSearchZeiritsuKbn
        '
        Me.uclSearchZeiritsuKbn.ForcedUseZeiritsuKbn = CType(ResPapSettei.GetObject("uclSearchZeiritsuKbn.ForcedUseZeiritsuKbn"), System.Collections.Generic.List(Of String))
        Me.uclSearchZeiritsuKbn.Location = New System.Drawing.Point(134, 191)
        Me.uclSearchZeiritsuKbn.Modified = False
        Me.uclSearchZeiritsuKbn.Name = "uclSearchZeiritsuKbn"
        Me.uclSearchZeiritsuKbn.SelectedItem = Nothing
        Me.uclSearchZeiritsuKbn.Size = New System.Drawing.Size(105, 20)
        Me.uclSearchZeiritsuKbn.TabIndex = 15
        Me.uclSearchZeiritsuKbn.ValidDate = New Date(CType(0, Long))
        '
        'uclSearchZeiritsu
        '
        Me.uclSearchZeiritsu.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchZeiritsu.Location = New System.Drawing.Point(8, 191)
        Me.uclSearchZeiritsu.Name = "uclSearchZeiritsu"
        Me.uclSearchZeiritsu.Size = New System.Drawing.Size(118, 20)
        Me.uclSearchZeiritsu.TabIndex = 41
        Me.uclSearchZeiritsu.TabStop = False
        Me.uclSearchZeiritsu.Text = "税率区分"
        '
        'pnlSearchInputKbn
        '
        Me.pnlSearchInputKbn.Controls.Add(Me.optSearchInputKbn2)
        Me.pnlSearchInputKbn.Controls.Add(Me.optSearchInputKbn1)
        Me.pnlSearchInputKbn.Controls.Add(Me.optSearchInputKbn0)
        Me.pnlSearchInputKbn.Controls.Add(Me.optSearchInputKbnNull)
        Me.pnlSearchInputKbn.Location = New System.Drawing.Point(134, 169)
        Me.pnlSearchInputKbn.Name = "pnlSearchInputKbn"
        Me.pnlSearchInputKbn.Size = New System.Drawing.Size(344, 20)
        Me.pnlSearchInputKbn.TabIndex = 14
        '
        'optSearchInputKbn2
        '
        Me.optSearchInputKbn2.Location = New System.Drawing.Point(272, 0)
        Me.optSearchInputKbn2.Name = "optSearchInputKbn2"
        Me.optSearchInputKbn2.Size = New System.Drawing.Size(69, 20)
        Me.optSearchInputKbn2.TabIndex = 3
        Me.optSearchInputKbn2.Text = "税込み"
        '
        'optSearchInputKbn1
        '
        Me.optSearchInputKbn1.Location = New System.Drawing.Point(176, 0)
        Me.optSearchInputKbn1.Name = "optSearchInputKbn1"
        Me.optSearchInputKbn1.Size = New System.Drawing.Size(70, 20)
        Me.optSearchInputKbn1.TabIndex = 2
        Me.optSearchInputKbn1.Text = "税抜き"
        '
        'optSearchInputKbn0
        '
        Me.optSearchInputKbn0.Location = New System.Drawing.Point(96, 0)
        Me.optSearchInputKbn0.Name = "optSearchInputKbn0"
        Me.optSearchInputKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optSearchInputKbn0.TabIndex = 1
        Me.optSearchInputKbn0.Text = "税外"
        '
        'optSearchInputKbnNull
        '
        Me.optSearchInputKbnNull.Checked = True
        Me.optSearchInputKbnNull.Location = New System.Drawing.Point(0, 0)
        Me.optSearchInputKbnNull.Name = "optSearchInputKbnNull"
        Me.optSearchInputKbnNull.Size = New System.Drawing.Size(80, 20)
        Me.optSearchInputKbnNull.TabIndex = 0
        Me.optSearchInputKbnNull.TabStop = True
        Me.optSearchInputKbnNull.Text = "指定なし"
        '
        'uclSearchInputKbn
        '
        Me.uclSearchInputKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchInputKbn.Location = New System.Drawing.Point(8, 169)
        Me.uclSearchInputKbn.Name = "uclSearchInputKbn"
        Me.uclSearchInputKbn.Size = New System.Drawing.Size(118, 24)
        Me.uclSearchInputKbn.TabIndex = 39
        Me.uclSearchInputKbn.TabStop = False
        Me.uclSearchInputKbn.Text = "入力区分"
        '
        'txtSearchTekiyo
        '
        Me.txtSearchTekiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSearchTekiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtSearchTekiyo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSearchTekiyo.Location = New System.Drawing.Point(134, 147)
        Me.txtSearchTekiyo.MaxLength = 36
        Me.txtSearchTekiyo.Name = "txtSearchTekiyo"
        Me.txtSearchTekiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Confirm, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtSearchTekiyo.Size = New System.Drawing.Size(296, 20)
        Me.txtSearchTekiyo.TabIndex = 23
        '
        'uclSearchTekiyo
        '
        Me.uclSearchTekiyo.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchTekiyo.Location = New System.Drawing.Point(8, 147)
        Me.uclSearchTekiyo.Name = "uclSearchTekiyo"
        Me.uclSearchTekiyo.Size = New System.Drawing.Size(118, 20)
        Me.uclSearchTekiyo.TabIndex = 37
        Me.uclSearchTekiyo.TabStop = False
        Me.uclSearchTekiyo.Text = "摘要"
        '
        'uclToSearchBumonCode
        '
        Me.uclToSearchBumonCode.BumonLevel = 0
        Me.uclToSearchBumonCode.GuideData = Nothing
        Me.uclToSearchBumonCode.IsHasseiBumon = False
        Me.uclToSearchBumonCode.IsKyotsuhiBumon = False
        Me.uclToSearchBumonCode.IsNinniShukeisaki = False
        Me.uclToSearchBumonCode.Location = New System.Drawing.Point(206, 103)
        Me.uclToSearchBumonCode.MessageID = "Zai_Err_BumonProjectCode"
        Me.uclToSearchBumonCode.Modified = False
        Me.uclToSearchBumonCode.Name = "uclToSearchBumonCode"
        Me.uclToSearchBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToSearchBumonCode.TabIndex = 10
        '
        'uclSearchKingaku
        '
        Me.uclSearchKingaku.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchKingaku.Location = New System.Drawing.Point(8, 125)
        Me.uclSearchKingaku.Name = "uclSearchKingaku"
        Me.uclSearchKingaku.Size = New System.Drawing.Size(118, 20)
        Me.uclSearchKingaku.TabIndex = 31
        Me.uclSearchKingaku.TabStop = False
        Me.uclSearchKingaku.Text = "金額"
        '
        'txtFromSearchKingaku
        '
        Me.txtFromSearchKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromSearchKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullWhenEmpty
        Me.txtFromSearchKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtFromSearchKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFromSearchKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromSearchKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtFromSearchKingaku.IsUseTenKeyDecimalReplace = True
        Me.txtFromSearchKingaku.Location = New System.Drawing.Point(134, 125)
        Me.txtFromSearchKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFromSearchKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFromSearchKingaku.Name = "txtFromSearchKingaku"
        Me.txtFromSearchKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Add), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Subtract), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Multiply), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Divide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Confirm, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtFromSearchKingaku.Size = New System.Drawing.Size(128, 20)
        Me.txtFromSearchKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFromSearchKingaku.TabIndex = 11
        Me.txtFromSearchKingaku.Value = Nothing
        '
        'lblFromToSearchKingaku
        '
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblFromToSearchKingaku.Appearance = Appearance18
        Me.lblFromToSearchKingaku.Location = New System.Drawing.Point(286, 125)
        Me.lblFromToSearchKingaku.Name = "lblFromToSearchKingaku"
        Me.lblFromToSearchKingaku.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToSearchKingaku.TabIndex = 34
        Me.lblFromToSearchKingaku.Text = "～"
        '
        'txtToSearchKingaku
        '
        Me.txtToSearchKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToSearchKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullWhenEmpty
        Me.txtToSearchKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtToSearchKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtToSearchKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToSearchKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtToSearchKingaku.IsUseTenKeyDecimalReplace = True
        Me.txtToSearchKingaku.Location = New System.Drawing.Point(310, 125)
        Me.txtToSearchKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtToSearchKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtToSearchKingaku.Name = "txtToSearchKingaku"
        Me.txtToSearchKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Add), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Subtract), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Multiply), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Divide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Confirm, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtToSearchKingaku.Size = New System.Drawing.Size(128, 20)
        Me.txtToSearchKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtToSearchKingaku.TabIndex = 12
        Me.txtToSearchKingaku.Value = Nothing
        '
        'lblFromSearchKingaku
        '
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblFromSearchKingaku.Appearance = Appearance21
        Me.lblFromSearchKingaku.Location = New System.Drawing.Point(262, 125)
        Me.lblFromSearchKingaku.Name = "lblFromSearchKingaku"
        Me.lblFromSearchKingaku.Size = New System.Drawing.Size(24, 20)
        Me.lblFromSearchKingaku.TabIndex = 33
        Me.lblFromSearchKingaku.Text = "円"
        '
        'lblToSearchKingaku
        '
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblToSearchKingaku.Appearance = Appearance22
        Me.lblToSearchKingaku.Location = New System.Drawing.Point(438, 125)
        Me.lblToSearchKingaku.Name = "lblToSearchKingaku"
        Me.lblToSearchKingaku.Size = New System.Drawing.Size(24, 20)
        Me.lblToSearchKingaku.TabIndex = 36
        Me.lblToSearchKingaku.Text = "円"
        '
        'lblFromToSearchBumonCode
        '
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblFromToSearchBumonCode.Appearance = Appearance32
        Me.lblFromToSearchBumonCode.Location = New System.Drawing.Point(182, 103)
        Me.lblFromToSearchBumonCode.Name = "lblFromToSearchBumonCode"
        Me.lblFromToSearchBumonCode.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToSearchBumonCode.TabIndex = 29
        Me.lblFromToSearchBumonCode.Text = "～"
        '
        'uclFromSearchBumonCode
        '
        Me.uclFromSearchBumonCode.BumonLevel = 0
        Me.uclFromSearchBumonCode.GuideData = Nothing
        Me.uclFromSearchBumonCode.IsHasseiBumon = False
        Me.uclFromSearchBumonCode.IsHiddenCodePlaceholder = False
        Me.uclFromSearchBumonCode.IsKyotsuhiBumon = False
        Me.uclFromSearchBumonCode.IsNinniShukeisaki = False
        Me.uclFromSearchBumonCode.IsNullSearch = True
        Me.uclFromSearchBumonCode.Location = New System.Drawing.Point(134, 103)
        Me.uclFromSearchBumonCode.MessageID = "Zai_Err_BumonProjectCode"
        Me.uclFromSearchBumonCode.Modified = False
        Me.uclFromSearchBumonCode.Name = "uclFromSearchBumonCode"
        Me.uclFromSearchBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromSearchBumonCode.TabIndex = 9
        '
        'uclSearchBumonCode
        '
        Me.uclSearchBumonCode.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchBumonCode.Location = New System.Drawing.Point(8, 103)
        Me.uclSearchBumonCode.Name = "uclSearchBumonCode"
        Me.uclSearchBumonCode.Size = New System.Drawing.Size(118, 20)
        Me.uclSearchBumonCode.TabIndex = 27
        Me.uclSearchBumonCode.TabStop = False
        Me.uclSearchBumonCode.Text = "相手部門"
        '
        'pnlSearchKariKashiKbn
        '
        Me.pnlSearchKariKashiKbn.Controls.Add(Me.optSearchKariKashiKbn2)
        Me.pnlSearchKariKashiKbn.Controls.Add(Me.optSearchKariKashiKbn1)
        Me.pnlSearchKariKashiKbn.Controls.Add(Me.optSearchKariKashiKbn0)
        Me.pnlSearchKariKashiKbn.Location = New System.Drawing.Point(134, 81)
        Me.pnlSearchKariKashiKbn.Name = "pnlSearchKariKashiKbn"
        Me.pnlSearchKariKashiKbn.Size = New System.Drawing.Size(344, 20)
        Me.pnlSearchKariKashiKbn.TabIndex = 8
        '
        'optSearchKariKashiKbn2
        '
        Me.optSearchKariKashiKbn2.Location = New System.Drawing.Point(200, 0)
        Me.optSearchKariKashiKbn2.Name = "optSearchKariKashiKbn2"
        Me.optSearchKariKashiKbn2.Size = New System.Drawing.Size(84, 20)
        Me.optSearchKariKashiKbn2.TabIndex = 2
        Me.optSearchKariKashiKbn2.Text = "貸方のみ"
        '
        'optSearchKariKashiKbn1
        '
        Me.optSearchKariKashiKbn1.Location = New System.Drawing.Point(112, 0)
        Me.optSearchKariKashiKbn1.Name = "optSearchKariKashiKbn1"
        Me.optSearchKariKashiKbn1.Size = New System.Drawing.Size(84, 20)
        Me.optSearchKariKashiKbn1.TabIndex = 1
        Me.optSearchKariKashiKbn1.Text = "借方のみ"
        '
        'optSearchKariKashiKbn0
        '
        Me.optSearchKariKashiKbn0.Checked = True
        Me.optSearchKariKashiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optSearchKariKashiKbn0.Name = "optSearchKariKashiKbn0"
        Me.optSearchKariKashiKbn0.Size = New System.Drawing.Size(112, 20)
        Me.optSearchKariKashiKbn0.TabIndex = 0
        Me.optSearchKariKashiKbn0.TabStop = True
        Me.optSearchKariKashiKbn0.Text = "借貸いずれか"
        '
        'uclFromSearchKamokuHojoCode
        '
        Me.uclFromSearchKamokuHojoCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclFromSearchKamokuHojoCode.HojoGuideData = Nothing
        Me.uclFromSearchKamokuHojoCode.HojoModified = False
        Me.uclFromSearchKamokuHojoCode.IsHiddenCodePlaceholder = False
        Me.uclFromSearchKamokuHojoCode.IsHojoNullSearch = True
        Me.uclFromSearchKamokuHojoCode.IsObeyUseSpaceHojo = False
        Me.uclFromSearchKamokuHojoCode.KamokuGuideData = Nothing
        Me.uclFromSearchKamokuHojoCode.KamokuModified = False
        Me.uclFromSearchKamokuHojoCode.Location = New System.Drawing.Point(134, 60)
        Me.uclFromSearchKamokuHojoCode.Name = "uclFromSearchKamokuHojoCode"
        Me.uclFromSearchKamokuHojoCode.Size = New System.Drawing.Size(96, 20)
        Me.uclFromSearchKamokuHojoCode.TabIndex = 6
        '
        'uclSearchKamokuHojo
        '
        Me.uclSearchKamokuHojo.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchKamokuHojo.Location = New System.Drawing.Point(8, 60)
        Me.uclSearchKamokuHojo.Name = "uclSearchKamokuHojo"
        Me.uclSearchKamokuHojo.Size = New System.Drawing.Size(118, 20)
        Me.uclSearchKamokuHojo.TabIndex = 22
        Me.uclSearchKamokuHojo.TabStop = False
        Me.uclSearchKamokuHojo.Text = "相手科目"
        '
        'lblFromToKariKamokuHojo
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFromToKariKamokuHojo.Appearance = Appearance3
        Me.lblFromToKariKamokuHojo.Location = New System.Drawing.Point(238, 60)
        Me.lblFromToKariKamokuHojo.Name = "lblFromToKariKamokuHojo"
        Me.lblFromToKariKamokuHojo.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToKariKamokuHojo.TabIndex = 24
        Me.lblFromToKariKamokuHojo.Text = "～"
        '
        'uclToSearchKamokuHojoCode
        '
        Me.uclToSearchKamokuHojoCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclToSearchKamokuHojoCode.HojoGuideData = Nothing
        Me.uclToSearchKamokuHojoCode.HojoModified = False
        Me.uclToSearchKamokuHojoCode.IsObeyUseSpaceHojo = False
        Me.uclToSearchKamokuHojoCode.KamokuGuideData = Nothing
        Me.uclToSearchKamokuHojoCode.KamokuModified = False
        Me.uclToSearchKamokuHojoCode.Location = New System.Drawing.Point(270, 60)
        Me.uclToSearchKamokuHojoCode.Name = "uclToSearchKamokuHojoCode"
        Me.uclToSearchKamokuHojoCode.Size = New System.Drawing.Size(96, 20)
        Me.uclToSearchKamokuHojoCode.TabIndex = 7
        '
        'txtToSearchMonth
        '
        Me.txtToSearchMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToSearchMonth.ClearAction = GrapeCity.Win.Input.ClearAction.NullWhenEmpty
        Me.txtToSearchMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToSearchMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtToSearchMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToSearchMonth.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToSearchMonth.Location = New System.Drawing.Point(254, 16)
        Me.txtToSearchMonth.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtToSearchMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToSearchMonth.Name = "txtToSearchMonth"
        Me.txtToSearchMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Add), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Subtract), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Multiply), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Divide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Confirm, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtToSearchMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtToSearchMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtToSearchMonth.TabIndex = 2
        Me.txtToSearchMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtToSearchMonth.Value = Nothing
        '
        'txtFromSearchMonth
        '
        Me.txtFromSearchMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromSearchMonth.ClearAction = GrapeCity.Win.Input.ClearAction.NullWhenEmpty
        Me.txtFromSearchMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromSearchMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFromSearchMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromSearchMonth.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromSearchMonth.Location = New System.Drawing.Point(134, 16)
        Me.txtFromSearchMonth.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtFromSearchMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromSearchMonth.Name = "txtFromSearchMonth"
        Me.txtFromSearchMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Add), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Subtract), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Multiply), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Divide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Confirm, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtFromSearchMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtFromSearchMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFromSearchMonth.TabIndex = 0
        Me.txtFromSearchMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFromSearchMonth.Value = Nothing
        '
        'lblFromSearchMonth
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblFromSearchMonth.Appearance = Appearance10
        Me.lblFromSearchMonth.Location = New System.Drawing.Point(158, 16)
        Me.lblFromSearchMonth.Name = "lblFromSearchMonth"
        Me.lblFromSearchMonth.Size = New System.Drawing.Size(24, 20)
        Me.lblFromSearchMonth.TabIndex = 14
        Me.lblFromSearchMonth.Text = "月"
        '
        'lblFromSearchDay
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblFromSearchDay.Appearance = Appearance11
        Me.lblFromSearchDay.Location = New System.Drawing.Point(206, 16)
        Me.lblFromSearchDay.Name = "lblFromSearchDay"
        Me.lblFromSearchDay.Size = New System.Drawing.Size(24, 20)
        Me.lblFromSearchDay.TabIndex = 16
        Me.lblFromSearchDay.Text = "日"
        '
        'txtFromSearchDay
        '
        Me.txtFromSearchDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromSearchDay.ClearAction = GrapeCity.Win.Input.ClearAction.NullWhenEmpty
        Me.txtFromSearchDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromSearchDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFromSearchDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromSearchDay.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromSearchDay.Location = New System.Drawing.Point(182, 16)
        Me.txtFromSearchDay.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtFromSearchDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromSearchDay.Name = "txtFromSearchDay"
        Me.txtFromSearchDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Add), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Subtract), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Multiply), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Divide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Confirm, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtFromSearchDay.Size = New System.Drawing.Size(24, 20)
        Me.txtFromSearchDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFromSearchDay.TabIndex = 1
        Me.txtFromSearchDay.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFromSearchDay.Value = Nothing
        '
        'lblFromToSearchDate
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblFromToSearchDate.Appearance = Appearance12
        Me.lblFromToSearchDate.Location = New System.Drawing.Point(230, 16)
        Me.lblFromToSearchDate.Name = "lblFromToSearchDate"
        Me.lblFromToSearchDate.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToSearchDate.TabIndex = 17
        Me.lblFromToSearchDate.Text = "～"
        '
        'lblToSearchMonth
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblToSearchMonth.Appearance = Appearance14
        Me.lblToSearchMonth.Location = New System.Drawing.Point(278, 16)
        Me.lblToSearchMonth.Name = "lblToSearchMonth"
        Me.lblToSearchMonth.Size = New System.Drawing.Size(24, 20)
        Me.lblToSearchMonth.TabIndex = 19
        Me.lblToSearchMonth.Text = "月"
        '
        'txtToSearchDay
        '
        Me.txtToSearchDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToSearchDay.ClearAction = GrapeCity.Win.Input.ClearAction.NullWhenEmpty
        Me.txtToSearchDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToSearchDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtToSearchDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToSearchDay.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToSearchDay.Location = New System.Drawing.Point(302, 16)
        Me.txtToSearchDay.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtToSearchDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToSearchDay.Name = "txtToSearchDay"
        Me.txtToSearchDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Add), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Subtract), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Multiply), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Divide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Confirm, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtToSearchDay.Size = New System.Drawing.Size(24, 20)
        Me.txtToSearchDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtToSearchDay.TabIndex = 3
        Me.txtToSearchDay.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtToSearchDay.Value = Nothing
        '
        'lblToSearchDay
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblToSearchDay.Appearance = Appearance15
        Me.lblToSearchDay.Location = New System.Drawing.Point(326, 16)
        Me.lblToSearchDay.Name = "lblToSearchDay"
        Me.lblToSearchDay.Size = New System.Drawing.Size(24, 20)
        Me.lblToSearchDay.TabIndex = 21
        Me.lblToSearchDay.Text = "日"
        '
        'uclSearchMonth
        '
        Me.uclSearchMonth.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchMonth.Location = New System.Drawing.Point(8, 16)
        Me.uclSearchMonth.Name = "uclSearchMonth"
        Me.uclSearchMonth.Size = New System.Drawing.Size(118, 20)
        Me.uclSearchMonth.TabIndex = 12
        Me.uclSearchMonth.TabStop = False
        Me.uclSearchMonth.Text = "日付"
        '
        'txtFromSearchDenpyoNumber
        '
        Me.txtFromSearchDenpyoNumber.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromSearchDenpyoNumber.ClearAction = GrapeCity.Win.Input.ClearAction.NullWhenEmpty
        Me.txtFromSearchDenpyoNumber.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtFromSearchDenpyoNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFromSearchDenpyoNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromSearchDenpyoNumber.Format = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtFromSearchDenpyoNumber.Location = New System.Drawing.Point(134, 38)
        Me.txtFromSearchDenpyoNumber.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtFromSearchDenpyoNumber.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromSearchDenpyoNumber.Name = "txtFromSearchDenpyoNumber"
        Me.txtFromSearchDenpyoNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Add), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Subtract), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Multiply), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Divide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Confirm, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtFromSearchDenpyoNumber.Size = New System.Drawing.Size(56, 20)
        Me.txtFromSearchDenpyoNumber.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFromSearchDenpyoNumber.TabIndex = 4
        Me.txtFromSearchDenpyoNumber.Value = Nothing
        '
        'uclSearchDenpyoNumber
        '
        Me.uclSearchDenpyoNumber.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchDenpyoNumber.Location = New System.Drawing.Point(8, 38)
        Me.uclSearchDenpyoNumber.Name = "uclSearchDenpyoNumber"
        Me.uclSearchDenpyoNumber.Size = New System.Drawing.Size(118, 20)
        Me.uclSearchDenpyoNumber.TabIndex = 6
        Me.uclSearchDenpyoNumber.TabStop = False
        Me.uclSearchDenpyoNumber.Text = "伝票番号"
        '
        'lblFromSearchDenpyoNumber
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblFromSearchDenpyoNumber.Appearance = Appearance16
        Me.lblFromSearchDenpyoNumber.Location = New System.Drawing.Point(190, 38)
        Me.lblFromSearchDenpyoNumber.Name = "lblFromSearchDenpyoNumber"
        Me.lblFromSearchDenpyoNumber.Size = New System.Drawing.Size(24, 20)
        Me.lblFromSearchDenpyoNumber.TabIndex = 8
        Me.lblFromSearchDenpyoNumber.Text = "番"
        '
        'lblFromToSearchDenpyoNumber
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblFromToSearchDenpyoNumber.Appearance = Appearance17
        Me.lblFromToSearchDenpyoNumber.Location = New System.Drawing.Point(214, 38)
        Me.lblFromToSearchDenpyoNumber.Name = "lblFromToSearchDenpyoNumber"
        Me.lblFromToSearchDenpyoNumber.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToSearchDenpyoNumber.TabIndex = 9
        Me.lblFromToSearchDenpyoNumber.Text = "～"
        '
        'txtToSearchDenpyoNumber
        '
        Me.txtToSearchDenpyoNumber.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToSearchDenpyoNumber.ClearAction = GrapeCity.Win.Input.ClearAction.NullWhenEmpty
        Me.txtToSearchDenpyoNumber.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtToSearchDenpyoNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtToSearchDenpyoNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToSearchDenpyoNumber.Format = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtToSearchDenpyoNumber.Location = New System.Drawing.Point(238, 38)
        Me.txtToSearchDenpyoNumber.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtToSearchDenpyoNumber.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToSearchDenpyoNumber.Name = "txtToSearchDenpyoNumber"
        Me.txtToSearchDenpyoNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Add), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Subtract), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Multiply), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.Modifier.Ctrl Or GrapeCity.Win.Input.Modifier.None) _
                    Or GrapeCity.Win.Input.KeyAction.Divide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Confirm, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtToSearchDenpyoNumber.Size = New System.Drawing.Size(56, 20)
        Me.txtToSearchDenpyoNumber.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtToSearchDenpyoNumber.TabIndex = 5
        Me.txtToSearchDenpyoNumber.Value = Nothing
        '
        'lblToSearchDenpyoNumber
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblToSearchDenpyoNumber.Appearance = Appearance13
        Me.lblToSearchDenpyoNumber.Location = New System.Drawing.Point(294, 38)
        Me.lblToSearchDenpyoNumber.Name = "lblToSearchDenpyoNumber"
        Me.lblToSearchDenpyoNumber.Size = New System.Drawing.Size(24, 20)
        Me.lblToSearchDenpyoNumber.TabIndex = 11
        Me.lblToSearchDenpyoNumber.Text = "番"
        '
        'guiShiwakeGuide
        '
        Me.guiShiwakeGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiShiwakeGuide.GuideData = Nothing
        Me.guiShiwakeGuide.GuideFormType = Nothing
        Me.guiShiwakeGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.DisplaceScreen
        Me.guiShiwakeGuide.GuidePositionID = Nothing
        Me.guiShiwakeGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiShiwakeGuide.ParentForm = Me
        Me.guiShiwakeGuide.ShiwakeStartCheck = True
        Me.guiShiwakeGuide.TargetControl = Me.uclFromMonth
        Me.guiShiwakeGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiShiwakeGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiShiwakeGuide.UserContext = Nothing
        '
        'lblCaution
        '
        Me.lblCaution.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblCaution.Location = New System.Drawing.Point(16, 446)
        Me.lblCaution.Name = "lblCaution"
        Me.lblCaution.Size = New System.Drawing.Size(480, 74)
        Me.lblCaution.TabIndex = 84
        Me.lblCaution.Text = "※ご注意※" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "『元帳訂正画面』の［F11:プレビュー＆印刷］では総勘定元帳の定型用紙への出力は" &
    "おこなえません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "用紙の種類に定型Ａ４（定型Ｂ５）を選択されている場合、白紙Ａ４（白紙" &
    "Ｂ５）で出力されます。"
        '
        'gpbKeigenZeiColorShiji
        '
        Me.gpbKeigenZeiColorShiji.Controls.Add(Me.lblKeigenZeiBackColor)
        Me.gpbKeigenZeiColorShiji.Controls.Add(Me.uclKeigenZeiBackColor)
        Me.gpbKeigenZeiColorShiji.Controls.Add(Me.uclKeigenZeiColorDisplayKbn)
        Me.gpbKeigenZeiColorShiji.Controls.Add(Me.lblKeigenZeiColorDisplayKbn)
        Me.gpbKeigenZeiColorShiji.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance25.ForeColor = System.Drawing.Color.Blue
        Me.gpbKeigenZeiColorShiji.HeaderAppearance = Appearance25
        Me.gpbKeigenZeiColorShiji.Location = New System.Drawing.Point(240, 299)
        Me.gpbKeigenZeiColorShiji.Name = "gpbKeigenZeiColorShiji"
        Me.gpbKeigenZeiColorShiji.Size = New System.Drawing.Size(176, 98)
        Me.gpbKeigenZeiColorShiji.TabIndex = 85
        Me.gpbKeigenZeiColorShiji.Text = "軽減税率取引仕訳    色分表示指示"
        '
        'lblKeigenZeiBackColor
        '
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Appearance34.BackColorDisabled = System.Drawing.SystemColors.Control
        Appearance34.BorderColor = System.Drawing.Color.Gray
        Me.lblKeigenZeiBackColor.Appearance = Appearance34
        Me.lblKeigenZeiBackColor.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeigenZeiBackColor.Location = New System.Drawing.Point(117, 64)
        Me.lblKeigenZeiBackColor.Name = "lblKeigenZeiBackColor"
        Me.lblKeigenZeiBackColor.Size = New System.Drawing.Size(36, 20)
        Me.lblKeigenZeiBackColor.TabIndex = 7
        '
        'uclKeigenZeiBackColor
        '
        Me.uclKeigenZeiBackColor.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKeigenZeiBackColor.Location = New System.Drawing.Point(13, 64)
        Me.uclKeigenZeiBackColor.Name = "uclKeigenZeiBackColor"
        Me.uclKeigenZeiBackColor.Size = New System.Drawing.Size(96, 20)
        Me.uclKeigenZeiBackColor.TabIndex = 6
        Me.uclKeigenZeiBackColor.TabStop = False
        Me.uclKeigenZeiBackColor.Text = "背景色"
        '
        'uclKeigenZeiColorDisplayKbn
        '
        Me.uclKeigenZeiColorDisplayKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKeigenZeiColorDisplayKbn.Location = New System.Drawing.Point(13, 40)
        Me.uclKeigenZeiColorDisplayKbn.Name = "uclKeigenZeiColorDisplayKbn"
        Me.uclKeigenZeiColorDisplayKbn.Size = New System.Drawing.Size(96, 20)
        Me.uclKeigenZeiColorDisplayKbn.TabIndex = 6
        Me.uclKeigenZeiColorDisplayKbn.TabStop = False
        Me.uclKeigenZeiColorDisplayKbn.Text = "色分表示"
        '
        'lblKeigenZeiColorDisplayKbn
        '
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblKeigenZeiColorDisplayKbn.Appearance = Appearance35
        Me.lblKeigenZeiColorDisplayKbn.Location = New System.Drawing.Point(117, 40)
        Me.lblKeigenZeiColorDisplayKbn.Name = "lblKeigenZeiColorDisplayKbn"
        Me.lblKeigenZeiColorDisplayKbn.Size = New System.Drawing.Size(53, 20)
        Me.lblKeigenZeiColorDisplayKbn.TabIndex = 7
        Me.lblKeigenZeiColorDisplayKbn.Text = "しない"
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
        Appearance40.ForeColor = System.Drawing.Color.Blue
        Me.gpbColorShiji.HeaderAppearance = Appearance40
        Me.gpbColorShiji.Location = New System.Drawing.Point(16, 299)
        Me.gpbColorShiji.Name = "gpbColorShiji"
        Me.gpbColorShiji.Size = New System.Drawing.Size(218, 136)
        Me.gpbColorShiji.TabIndex = 86
        Me.gpbColorShiji.Text = "色分表示指示"
        '
        'lblBackColor
        '
        Appearance41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Appearance41.BackColorDisabled = System.Drawing.SystemColors.Control
        Appearance41.BorderColor = System.Drawing.Color.Gray
        Me.lblBackColor.Appearance = Appearance41
        Me.lblBackColor.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBackColor.Location = New System.Drawing.Point(121, 110)
        Me.lblBackColor.Name = "lblBackColor"
        Me.lblBackColor.Size = New System.Drawing.Size(36, 20)
        Me.lblBackColor.TabIndex = 7
        '
        'lblColorSeikyuKbn
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblColorSeikyuKbn.Appearance = Appearance19
        Me.lblColorSeikyuKbn.Location = New System.Drawing.Point(121, 88)
        Me.lblColorSeikyuKbn.Name = "lblColorSeikyuKbn"
        Me.lblColorSeikyuKbn.Size = New System.Drawing.Size(61, 20)
        Me.lblColorSeikyuKbn.TabIndex = 7
        Me.lblColorSeikyuKbn.Text = "指定なし"
        '
        'lblColorKazeiKbn
        '
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblColorKazeiKbn.Appearance = Appearance28
        Me.lblColorKazeiKbn.Location = New System.Drawing.Point(121, 66)
        Me.lblColorKazeiKbn.Name = "lblColorKazeiKbn"
        Me.lblColorKazeiKbn.Size = New System.Drawing.Size(61, 20)
        Me.lblColorKazeiKbn.TabIndex = 7
        Me.lblColorKazeiKbn.Text = "10 ～ 15"
        '
        'lblColorZeiritsuKbn
        '
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblColorZeiritsuKbn.Appearance = Appearance31
        Me.lblColorZeiritsuKbn.Location = New System.Drawing.Point(121, 44)
        Me.lblColorZeiritsuKbn.Name = "lblColorZeiritsuKbn"
        Me.lblColorZeiritsuKbn.Size = New System.Drawing.Size(61, 20)
        Me.lblColorZeiritsuKbn.TabIndex = 7
        Me.lblColorZeiritsuKbn.Text = "10.00%"
        '
        'lblColorInputKbn
        '
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblColorInputKbn.Appearance = Appearance38
        Me.lblColorInputKbn.Location = New System.Drawing.Point(121, 22)
        Me.lblColorInputKbn.Name = "lblColorInputKbn"
        Me.lblColorInputKbn.Size = New System.Drawing.Size(61, 20)
        Me.lblColorInputKbn.TabIndex = 7
        Me.lblColorInputKbn.Text = "指定なし"
        '
        'uclBackColor
        '
        Me.uclBackColor.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBackColor.Location = New System.Drawing.Point(16, 110)
        Me.uclBackColor.Name = "uclBackColor"
        Me.uclBackColor.Size = New System.Drawing.Size(96, 20)
        Me.uclBackColor.TabIndex = 6
        Me.uclBackColor.TabStop = False
        Me.uclBackColor.Text = "背景色"
        '
        'uclColorSeikyuKbn
        '
        Me.uclColorSeikyuKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclColorSeikyuKbn.Location = New System.Drawing.Point(16, 88)
        Me.uclColorSeikyuKbn.Name = "uclColorSeikyuKbn"
        Me.uclColorSeikyuKbn.Size = New System.Drawing.Size(96, 20)
        Me.uclColorSeikyuKbn.TabIndex = 6
        Me.uclColorSeikyuKbn.TabStop = False
        Me.uclColorSeikyuKbn.Text = "請求区分"
        '
        'uclColorKazeiKbn
        '
        Me.uclColorKazeiKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclColorKazeiKbn.Location = New System.Drawing.Point(16, 66)
        Me.uclColorKazeiKbn.Name = "uclColorKazeiKbn"
        Me.uclColorKazeiKbn.Size = New System.Drawing.Size(96, 20)
        Me.uclColorKazeiKbn.TabIndex = 6
        Me.uclColorKazeiKbn.TabStop = False
        Me.uclColorKazeiKbn.Text = "課税区分"
        '
        'uclColorZeiritsuKbn
        '
        Me.uclColorZeiritsuKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclColorZeiritsuKbn.Location = New System.Drawing.Point(16, 44)
        Me.uclColorZeiritsuKbn.Name = "uclColorZeiritsuKbn"
        Me.uclColorZeiritsuKbn.Size = New System.Drawing.Size(96, 20)
        Me.uclColorZeiritsuKbn.TabIndex = 6
        Me.uclColorZeiritsuKbn.TabStop = False
        Me.uclColorZeiritsuKbn.Text = "税率区分"
        '
        'uclColorInputKbn
        '
        Me.uclColorInputKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclColorInputKbn.Location = New System.Drawing.Point(16, 22)
        Me.uclColorInputKbn.Name = "uclColorInputKbn"
        Me.uclColorInputKbn.Size = New System.Drawing.Size(96, 20)
        Me.uclColorInputKbn.TabIndex = 6
        Me.uclColorInputKbn.TabStop = False
        Me.uclColorInputKbn.Text = "入力区分"
        '
        'uclShoriSettei
        '
        Me.uclShoriSettei.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.uclShoriSettei.Location = New System.Drawing.Point(872, 38)
        Me.uclShoriSettei.Name = "uclShoriSettei"
        Me.uclShoriSettei.Size = New System.Drawing.Size(128, 24)
        Me.uclShoriSettei.TabIndex = 83
        Me.uclShoriSettei.TabStop = False
        '
        'frmZaiSwMotochoHyojiShiji
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 675)
        Me.Controls.Add(Me.gpbKeigenZeiColorShiji)
        Me.Controls.Add(Me.gpbColorShiji)
        Me.Controls.Add(Me.lblCaution)
        Me.Controls.Add(Me.uclShoriSettei)
        Me.Controls.Add(Me.gpbSearch)
        Me.Controls.Add(Me.uclMotoChoKinoKbn)
        Me.Controls.Add(Me.pnlKessanShiwakeKbn)
        Me.Controls.Add(Me.uclKessanShiwakeKbn)
        Me.Controls.Add(Me.uclBumonCode)
        Me.Controls.Add(Me.uclBumon)
        Me.Controls.Add(Me.lblKamokuHyojiName)
        Me.Controls.Add(Me.uclKamokuHojoCode)
        Me.Controls.Add(Me.uclKamokuHojo)
        Me.Controls.Add(Me.lblFromToMonth)
        Me.Controls.Add(Me.uclToMonth)
        Me.Controls.Add(Me.lblToMonth)
        Me.Controls.Add(Me.uclFromMonth)
        Me.Controls.Add(Me.lblFromMonth)
        Me.Controls.Add(Me.lblKiKbn)
        Me.Controls.Add(Me.uclMonth)
        Me.Controls.Add(Me.uclKiKbn)
        Me.Controls.Add(Me.uclSearchPattern)
        Me.Controls.Add(Me.cboSearchPatternName)
        Me.Controls.Add(Me.pnlMotoChoKinoKbn)
        Me.Controls.Add(Me.lblKazeiKbnHyojiName)
        Me.Menu = Me.uclShiwakeMenu
        Me.Name = "frmZaiSwMotochoHyojiShiji"
        Me.Text = "元帳画面表示指示"
        Me.Controls.SetChildIndex(Me.lblKazeiKbnHyojiName, 0)
        Me.Controls.SetChildIndex(Me.pnlMotoChoKinoKbn, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.cboSearchPatternName, 0)
        Me.Controls.SetChildIndex(Me.uclSearchPattern, 0)
        Me.Controls.SetChildIndex(Me.uclKiKbn, 0)
        Me.Controls.SetChildIndex(Me.uclMonth, 0)
        Me.Controls.SetChildIndex(Me.lblKiKbn, 0)
        Me.Controls.SetChildIndex(Me.lblFromMonth, 0)
        Me.Controls.SetChildIndex(Me.uclFromMonth, 0)
        Me.Controls.SetChildIndex(Me.lblToMonth, 0)
        Me.Controls.SetChildIndex(Me.uclToMonth, 0)
        Me.Controls.SetChildIndex(Me.lblFromToMonth, 0)
        Me.Controls.SetChildIndex(Me.uclKamokuHojo, 0)
        Me.Controls.SetChildIndex(Me.uclKamokuHojoCode, 0)
        Me.Controls.SetChildIndex(Me.lblKamokuHyojiName, 0)
        Me.Controls.SetChildIndex(Me.uclBumon, 0)
        Me.Controls.SetChildIndex(Me.uclBumonCode, 0)
        Me.Controls.SetChildIndex(Me.uclKessanShiwakeKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlKessanShiwakeKbn, 0)
        Me.Controls.SetChildIndex(Me.uclMotoChoKinoKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbSearch, 0)
        Me.Controls.SetChildIndex(Me.uclShoriSettei, 0)
        Me.Controls.SetChildIndex(Me.lblCaution, 0)
        Me.Controls.SetChildIndex(Me.gpbColorShiji, 0)
        Me.Controls.SetChildIndex(Me.gpbKeigenZeiColorShiji, 0)
        CType(Me.cboSearchPatternName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKessanShiwakeKbn.ResumeLayout(False)
        Me.pnlMotoChoKinoKbn.ResumeLayout(False)
        CType(Me.gpbSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSearch.ResumeLayout(False)
        CType(Me.cboImportShiwake, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTokurei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSearchKaishiZandaka, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSearchNaibuTorihikiKbn.ResumeLayout(False)
        Me.pnlSearchZeikomiSanmanKbn.ResumeLayout(False)
        Me.pnlSearchInputKbn.ResumeLayout(False)
        CType(Me.txtSearchTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromSearchKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToSearchKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSearchKariKashiKbn.ResumeLayout(False)
        CType(Me.txtToSearchMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromSearchMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromSearchDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToSearchDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromSearchDenpyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToSearchDenpyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKeigenZeiColorShiji, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKeigenZeiColorShiji.ResumeLayout(False)
        CType(Me.gpbColorShiji, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbColorShiji.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
