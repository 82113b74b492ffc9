Partial Class frmZaiFw2ShisanhyoYoshikiSettei
    Inherits Framework.UI.TreePageBase2
    '''<summary>
    '''メソッド
    '''内容　：デザイナサポート
    '''   (Visual Studio のデザイナで使用するため変更しないこと）
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.gpbShisanhyoPaperKbn = New Framework.UI.JalnorexGroupBox()
        Me.cboShisanhyoPaperKbn = New Framework.UI.JalnorexComboEditor()
        Me.gpbShisanhyoZandakaNashiKamokuKbn = New Framework.UI.JalnorexGroupBox()
        Me.optShisanhyoZandakaNashiKamokuKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optShisanhyoZandakaNashiKamokuKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbShisanhyoPrintYoyakuKessanSiwakeKbn = New Framework.UI.JalnorexGroupBox()
        Me.optShisanhyoPrintYoyakuKessanSiwakeKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optShisanhyoPrintYoyakuKessanSiwakeKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbShisanhyoPrintYoyakuTaniKbn = New Framework.UI.JalnorexGroupBox()
        Me.optShisanhyoPrintYoyakuTaniKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optShisanhyoPrintYoyakuTaniKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbShisanhyoGensonSonshituKbn = New Framework.UI.JalnorexGroupBox()
        Me.optShisanhyoGensonSonshituKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optShisanhyoGensonSonshituKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.uclShisanhyoGensonSonshituKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbShisanhyoSonekiKariKashiKbn = New Framework.UI.JalnorexGroupBox()
        Me.optShisanhyoSonekiKariKashiKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optShisanhyoSonekiKariKashiKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.uclShisanhyoSonekiKariKashiKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblTypeStyle = New Framework.UI.JalnorexLabel()
        Me.pnlHakushi = New Framework.UI.JalnorexPanel()
        Me.gpbHakushiShisanhyoUchiwakeSettei = New Framework.UI.JalnorexGroupBox()
        Me.btnUchiwakeSettei = New Framework.UI.JalnorexButton()
        Me.gpbHakushiShisanhyoGyokanKbn = New Framework.UI.JalnorexGroupBox()
        Me.optHakushiShisanhyoGyokanKbn3 = New Framework.UI.JalnorexRadioButton()
        Me.optHakushiShisanhyoGyokanKbn2 = New Framework.UI.JalnorexRadioButton()
        Me.optHakushiShisanhyoGyokanKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optHakushiShisanhyoGyokanKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbHakushiShisanhyoHojoMeisaiKbn = New Framework.UI.JalnorexGroupBox()
        Me.pnlHakushiShisanhyoZandakaNashiHojoKbn = New Framework.UI.JalnorexPanel()
        Me.optHakushiShisanhyoZandakaNashiHojoKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optHakushiShisanhyoZandakaNashiHojoKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.pnlHakushiShisanhyoHojoMeisaiKbn = New Framework.UI.JalnorexPanel()
        Me.optHakushiShisanhyoHojoMeisaiKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optHakushiShisanhyoHojoMeisaiKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.uclHakushiShisanhyoZandakaNashiHojoKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbHakushiShisanhyoFukugokanjoKbn = New Framework.UI.JalnorexGroupBox()
        Me.optHakushiShisanhyoFukugokanjoKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optHakushiShisanhyoFukugokanjoKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.uclHakushiShisanhyoFukugokanjoKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbHakushiShisanhyoShutsuryokuKbn = New Framework.UI.JalnorexGroupBox()
        Me.pnlHakushiKoseihiOutputKbn = New Framework.UI.JalnorexPanel()
        Me.optHakushiKoseihiOutputKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optHakushiKoseihiOutputKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.pnlHakushiKamokuCodeOutputKbn = New Framework.UI.JalnorexPanel()
        Me.optHakushiKamokuCodeOutputKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optHakushiKamokuCodeOutputKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.pnlHakushiJimushoNameOutputKbn = New Framework.UI.JalnorexPanel()
        Me.optHakushiJimushoNameOutputKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optHakushiJimushoNameOutputKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.pnlHakushiKomonsakiNumberOutputKbn = New Framework.UI.JalnorexPanel()
        Me.optHakushiKomonsakiNumberOutputKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optHakushiKomonsakiNumberOutputKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.uclHakushiKoseihiOutputKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclHakushiKamokuCodeOutputKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclHakushiJimushoNameOutputKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclHakushiKomonsakiNumberOutputKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlHakushiShisanhyoRedKouseihiKbn = New Framework.UI.JalnorexPanel()
        Me.optHakushiShisanhyoRedKouseihiKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optHakushiShisanhyoRedKouseihiKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.uclHakushiShisanhyoRedKouseihiKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optHakushiGenkinOutputKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.gpbFormShisanhyoFukugokanjoKbn = New Framework.UI.JalnorexGroupBox()
        Me.optFormShisanhyoFukugokanjoKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optFormShisanhyoFukugokanjoKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.uclFormShisanhyoFukugokanjoKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlForm = New Framework.UI.JalnorexPanel()
        Me.gpbFormShisanhyoShutsuryokuKbn = New Framework.UI.JalnorexGroupBox()
        Me.pnlFormShisanhyoRedKouseihiKbn = New Framework.UI.JalnorexPanel()
        Me.optFormShisanhyoRedKouseihiKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optFormShisanhyoRedKouseihiKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.JalnorexPanel2 = New Framework.UI.JalnorexPanel()
        Me.optFormJimushoNameOutputKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optFormJimushoNameOutputKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.pnlFormKomonsakiNumberOutputKbn = New Framework.UI.JalnorexPanel()
        Me.optFormKomonsakiNumberOutputKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optFormKomonsakiNumberOutputKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.uclFormJimushoNameOutputKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclFormKomonsakiNumberOutputKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclFormShisanhyoRedKouseihiKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlHakushiA4 = New Framework.UI.JalnorexPanel()
        Me.gpbHakushiA4ShisanhyoHojoMeisaiKbn = New Framework.UI.JalnorexGroupBox()
        Me.pnlHakushiA4ShisanhyoZandakaNashiHojoKbn = New Framework.UI.JalnorexPanel()
        Me.optHakushiA4ShisanhyoZandakaNashiHojoKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optHakushiA4ShisanhyoZandakaNashiHojoKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.pnlHakushiA4ShisanhyoHojoMeisaiKbn = New Framework.UI.JalnorexPanel()
        Me.optHakushiA4ShisanhyoHojoMeisaiKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optHakushiA4ShisanhyoHojoMeisaiKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.uclHakushiA4ShisanhyoZandakaNashiHojoKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbHakushiA4ShisanhyoFukugokanjoKbn = New Framework.UI.JalnorexGroupBox()
        Me.optHakushiA4ShisanhyoFukugokanjoKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optHakushiA4ShisanhyoFukugokanjoKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.uclHakushiA4ShisanhyoFukugokanjoKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbHakushiA4ShisanhyoShutsuryokuKbn = New Framework.UI.JalnorexGroupBox()
        Me.pnlHakushiA4KoseihiOutputKbn = New Framework.UI.JalnorexPanel()
        Me.optHakushiA4KoseihiOutputKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optHakushiA4KoseihiOutputKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.pnlHakushiA4KamokuCodeOutputKbn = New Framework.UI.JalnorexPanel()
        Me.optHakushiA4KamokuCodeOutputKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optHakushiA4KamokuCodeOutputKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.JalnorexPanel1 = New Framework.UI.JalnorexPanel()
        Me.optHakushiA4JimushoNameOutputKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optHakushiA4JimushoNameOutputKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.pnlHakushiA4KomonsakiNumberOutputKbn = New Framework.UI.JalnorexPanel()
        Me.optHakushiA4KomonsakiNumberOutputKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optHakushiA4KomonsakiNumberOutputKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.uclHakushiA4KoseihiOutputKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclHakushiA4KamokuCodeOutputKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclHakushiA4JimushoNameOutputKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclHakushiA4KomonsakiNumberOutputKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlHakushA4ShisanhyoRedKouseihiKbn = New Framework.UI.JalnorexPanel()
        Me.optHakushiA4ShisanhyoRedKouseihiKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optHakushiA4ShisanhyoRedKouseihiKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.uclHakushiA4ShisanhyoRedKouseihiKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlEigyoForm = New Framework.UI.JalnorexPanel()
        Me.gpbEigyoFormShisanhyoShutsuryokuKbn = New Framework.UI.JalnorexGroupBox()
        Me.optEigyoFormJimushoNameOutputKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.uclEigyoFormJimushoNameOutputKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optEigyoFormJimushoNameOutputKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbEigyoFormShisanhyoFukugokanjoKbn = New Framework.UI.JalnorexGroupBox()
        Me.optEigyoFormShisanhyoFukugokanjoKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optEigyoFormShisanhyoFukugokanjoKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.uclEigyoFormShisanhyoFukugokanjoKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbShiwakeDenpyoFusenCheckKbn = New Framework.UI.JalnorexGroupBox()
        Me.uclNarrowFusen = New Zai.Fw.UI.ZaiFwNarrowClipNote()
        Me.uclIroShiteiKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optShiwakeDenpyoFusenCheckKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optShiwakeDenpyoFusenCheckKbn0 = New Framework.UI.JalnorexRadioButton()
        CType(Me.gpbShisanhyoPaperKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShisanhyoPaperKbn.SuspendLayout()
        CType(Me.cboShisanhyoPaperKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbShisanhyoZandakaNashiKamokuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShisanhyoZandakaNashiKamokuKbn.SuspendLayout()
        CType(Me.gpbShisanhyoPrintYoyakuKessanSiwakeKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShisanhyoPrintYoyakuKessanSiwakeKbn.SuspendLayout()
        CType(Me.gpbShisanhyoPrintYoyakuTaniKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShisanhyoPrintYoyakuTaniKbn.SuspendLayout()
        CType(Me.gpbShisanhyoGensonSonshituKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShisanhyoGensonSonshituKbn.SuspendLayout()
        CType(Me.gpbShisanhyoSonekiKariKashiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShisanhyoSonekiKariKashiKbn.SuspendLayout()
        Me.pnlHakushi.SuspendLayout()
        CType(Me.gpbHakushiShisanhyoUchiwakeSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHakushiShisanhyoUchiwakeSettei.SuspendLayout()
        CType(Me.gpbHakushiShisanhyoGyokanKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHakushiShisanhyoGyokanKbn.SuspendLayout()
        CType(Me.gpbHakushiShisanhyoHojoMeisaiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHakushiShisanhyoHojoMeisaiKbn.SuspendLayout()
        Me.pnlHakushiShisanhyoZandakaNashiHojoKbn.SuspendLayout()
        Me.pnlHakushiShisanhyoHojoMeisaiKbn.SuspendLayout()
        CType(Me.gpbHakushiShisanhyoFukugokanjoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHakushiShisanhyoFukugokanjoKbn.SuspendLayout()
        CType(Me.gpbHakushiShisanhyoShutsuryokuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHakushiShisanhyoShutsuryokuKbn.SuspendLayout()
        Me.pnlHakushiKoseihiOutputKbn.SuspendLayout()
        Me.pnlHakushiKamokuCodeOutputKbn.SuspendLayout()
        Me.pnlHakushiJimushoNameOutputKbn.SuspendLayout()
        Me.pnlHakushiKomonsakiNumberOutputKbn.SuspendLayout()
        Me.pnlHakushiShisanhyoRedKouseihiKbn.SuspendLayout()
        CType(Me.gpbFormShisanhyoFukugokanjoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbFormShisanhyoFukugokanjoKbn.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        CType(Me.gpbFormShisanhyoShutsuryokuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbFormShisanhyoShutsuryokuKbn.SuspendLayout()
        Me.pnlFormShisanhyoRedKouseihiKbn.SuspendLayout()
        Me.JalnorexPanel2.SuspendLayout()
        Me.pnlFormKomonsakiNumberOutputKbn.SuspendLayout()
        Me.pnlHakushiA4.SuspendLayout()
        CType(Me.gpbHakushiA4ShisanhyoHojoMeisaiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHakushiA4ShisanhyoHojoMeisaiKbn.SuspendLayout()
        Me.pnlHakushiA4ShisanhyoZandakaNashiHojoKbn.SuspendLayout()
        Me.pnlHakushiA4ShisanhyoHojoMeisaiKbn.SuspendLayout()
        CType(Me.gpbHakushiA4ShisanhyoFukugokanjoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHakushiA4ShisanhyoFukugokanjoKbn.SuspendLayout()
        CType(Me.gpbHakushiA4ShisanhyoShutsuryokuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHakushiA4ShisanhyoShutsuryokuKbn.SuspendLayout()
        Me.pnlHakushiA4KoseihiOutputKbn.SuspendLayout()
        Me.pnlHakushiA4KamokuCodeOutputKbn.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlHakushiA4KomonsakiNumberOutputKbn.SuspendLayout()
        Me.pnlHakushA4ShisanhyoRedKouseihiKbn.SuspendLayout()
        Me.pnlEigyoForm.SuspendLayout()
        CType(Me.gpbEigyoFormShisanhyoShutsuryokuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbEigyoFormShisanhyoShutsuryokuKbn.SuspendLayout()
        CType(Me.gpbEigyoFormShisanhyoFukugokanjoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbEigyoFormShisanhyoFukugokanjoKbn.SuspendLayout()
        CType(Me.gpbShiwakeDenpyoFusenCheckKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiwakeDenpyoFusenCheckKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        '
        'uclFixGuide
        '
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 72
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(152, 20)
        Me.lblTitle.TabIndex = 1
        Me.lblTitle.Text = "試算表出力様式設定"
        '
        'gpbShisanhyoPaperKbn
        '
        Me.gpbShisanhyoPaperKbn.Controls.Add(Me.cboShisanhyoPaperKbn)
        Me.gpbShisanhyoPaperKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbShisanhyoPaperKbn.HeaderAppearance = Appearance2
        Me.gpbShisanhyoPaperKbn.Location = New System.Drawing.Point(24, 39)
        Me.gpbShisanhyoPaperKbn.Name = "gpbShisanhyoPaperKbn"
        Me.gpbShisanhyoPaperKbn.Size = New System.Drawing.Size(272, 52)
        Me.gpbShisanhyoPaperKbn.TabIndex = 3
        Me.gpbShisanhyoPaperKbn.Text = "用紙の種類"
        '
        'cboShisanhyoPaperKbn
        '
        Me.cboShisanhyoPaperKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboShisanhyoPaperKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShisanhyoPaperKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboShisanhyoPaperKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboShisanhyoPaperKbn.Location = New System.Drawing.Point(16, 24)
        Me.cboShisanhyoPaperKbn.MenuCenterEnabled = True
        Me.cboShisanhyoPaperKbn.MenuLeftEnabled = True
        Me.cboShisanhyoPaperKbn.MenuRightEnabled = True
        Me.cboShisanhyoPaperKbn.Name = "cboShisanhyoPaperKbn"
        Me.cboShisanhyoPaperKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboShisanhyoPaperKbn.Size = New System.Drawing.Size(176, 20)
        Me.cboShisanhyoPaperKbn.TabIndex = 1
        Me.cboShisanhyoPaperKbn.Value = ""
        '
        'gpbShisanhyoZandakaNashiKamokuKbn
        '
        Me.gpbShisanhyoZandakaNashiKamokuKbn.Controls.Add(Me.optShisanhyoZandakaNashiKamokuKbn1)
        Me.gpbShisanhyoZandakaNashiKamokuKbn.Controls.Add(Me.optShisanhyoZandakaNashiKamokuKbn0)
        Me.gpbShisanhyoZandakaNashiKamokuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance16.ForeColor = System.Drawing.Color.Blue
        Me.gpbShisanhyoZandakaNashiKamokuKbn.HeaderAppearance = Appearance16
        Me.gpbShisanhyoZandakaNashiKamokuKbn.Location = New System.Drawing.Point(24, 95)
        Me.gpbShisanhyoZandakaNashiKamokuKbn.Name = "gpbShisanhyoZandakaNashiKamokuKbn"
        Me.gpbShisanhyoZandakaNashiKamokuKbn.Size = New System.Drawing.Size(272, 52)
        Me.gpbShisanhyoZandakaNashiKamokuKbn.TabIndex = 4
        Me.gpbShisanhyoZandakaNashiKamokuKbn.Text = "残高のない科目"
        '
        'optShisanhyoZandakaNashiKamokuKbn1
        '
        Me.optShisanhyoZandakaNashiKamokuKbn1.Location = New System.Drawing.Point(120, 24)
        Me.optShisanhyoZandakaNashiKamokuKbn1.Name = "optShisanhyoZandakaNashiKamokuKbn1"
        Me.optShisanhyoZandakaNashiKamokuKbn1.Size = New System.Drawing.Size(96, 20)
        Me.optShisanhyoZandakaNashiKamokuKbn1.TabIndex = 2
        Me.optShisanhyoZandakaNashiKamokuKbn1.TabStop = True
        Me.optShisanhyoZandakaNashiKamokuKbn1.Text = "出力する"
        '
        'optShisanhyoZandakaNashiKamokuKbn0
        '
        Me.optShisanhyoZandakaNashiKamokuKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optShisanhyoZandakaNashiKamokuKbn0.Name = "optShisanhyoZandakaNashiKamokuKbn0"
        Me.optShisanhyoZandakaNashiKamokuKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optShisanhyoZandakaNashiKamokuKbn0.TabIndex = 1
        Me.optShisanhyoZandakaNashiKamokuKbn0.TabStop = True
        Me.optShisanhyoZandakaNashiKamokuKbn0.Text = "出力しない"
        '
        'gpbShisanhyoPrintYoyakuKessanSiwakeKbn
        '
        Me.gpbShisanhyoPrintYoyakuKessanSiwakeKbn.Controls.Add(Me.optShisanhyoPrintYoyakuKessanSiwakeKbn1)
        Me.gpbShisanhyoPrintYoyakuKessanSiwakeKbn.Controls.Add(Me.optShisanhyoPrintYoyakuKessanSiwakeKbn0)
        Me.gpbShisanhyoPrintYoyakuKessanSiwakeKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance41.ForeColor = System.Drawing.Color.Blue
        Me.gpbShisanhyoPrintYoyakuKessanSiwakeKbn.HeaderAppearance = Appearance41
        Me.gpbShisanhyoPrintYoyakuKessanSiwakeKbn.Location = New System.Drawing.Point(24, 151)
        Me.gpbShisanhyoPrintYoyakuKessanSiwakeKbn.Name = "gpbShisanhyoPrintYoyakuKessanSiwakeKbn"
        Me.gpbShisanhyoPrintYoyakuKessanSiwakeKbn.Size = New System.Drawing.Size(272, 52)
        Me.gpbShisanhyoPrintYoyakuKessanSiwakeKbn.TabIndex = 5
        Me.gpbShisanhyoPrintYoyakuKessanSiwakeKbn.Text = "予約印刷時の決算仕訳"
        '
        'optShisanhyoPrintYoyakuKessanSiwakeKbn1
        '
        Me.optShisanhyoPrintYoyakuKessanSiwakeKbn1.Location = New System.Drawing.Point(88, 24)
        Me.optShisanhyoPrintYoyakuKessanSiwakeKbn1.Name = "optShisanhyoPrintYoyakuKessanSiwakeKbn1"
        Me.optShisanhyoPrintYoyakuKessanSiwakeKbn1.Size = New System.Drawing.Size(88, 20)
        Me.optShisanhyoPrintYoyakuKessanSiwakeKbn1.TabIndex = 2
        Me.optShisanhyoPrintYoyakuKessanSiwakeKbn1.TabStop = True
        Me.optShisanhyoPrintYoyakuKessanSiwakeKbn1.Text = "含まない"
        '
        'optShisanhyoPrintYoyakuKessanSiwakeKbn0
        '
        Me.optShisanhyoPrintYoyakuKessanSiwakeKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optShisanhyoPrintYoyakuKessanSiwakeKbn0.Name = "optShisanhyoPrintYoyakuKessanSiwakeKbn0"
        Me.optShisanhyoPrintYoyakuKessanSiwakeKbn0.Size = New System.Drawing.Size(64, 20)
        Me.optShisanhyoPrintYoyakuKessanSiwakeKbn0.TabIndex = 1
        Me.optShisanhyoPrintYoyakuKessanSiwakeKbn0.TabStop = True
        Me.optShisanhyoPrintYoyakuKessanSiwakeKbn0.Text = "含む"
        '
        'gpbShisanhyoPrintYoyakuTaniKbn
        '
        Me.gpbShisanhyoPrintYoyakuTaniKbn.Controls.Add(Me.optShisanhyoPrintYoyakuTaniKbn1)
        Me.gpbShisanhyoPrintYoyakuTaniKbn.Controls.Add(Me.optShisanhyoPrintYoyakuTaniKbn0)
        Me.gpbShisanhyoPrintYoyakuTaniKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance19.ForeColor = System.Drawing.Color.Blue
        Me.gpbShisanhyoPrintYoyakuTaniKbn.HeaderAppearance = Appearance19
        Me.gpbShisanhyoPrintYoyakuTaniKbn.Location = New System.Drawing.Point(24, 207)
        Me.gpbShisanhyoPrintYoyakuTaniKbn.Name = "gpbShisanhyoPrintYoyakuTaniKbn"
        Me.gpbShisanhyoPrintYoyakuTaniKbn.Size = New System.Drawing.Size(272, 52)
        Me.gpbShisanhyoPrintYoyakuTaniKbn.TabIndex = 6
        Me.gpbShisanhyoPrintYoyakuTaniKbn.Text = "予約印刷時の出力単位"
        '
        'optShisanhyoPrintYoyakuTaniKbn1
        '
        Me.optShisanhyoPrintYoyakuTaniKbn1.Location = New System.Drawing.Point(72, 24)
        Me.optShisanhyoPrintYoyakuTaniKbn1.Name = "optShisanhyoPrintYoyakuTaniKbn1"
        Me.optShisanhyoPrintYoyakuTaniKbn1.Size = New System.Drawing.Size(64, 20)
        Me.optShisanhyoPrintYoyakuTaniKbn1.TabIndex = 2
        Me.optShisanhyoPrintYoyakuTaniKbn1.TabStop = True
        Me.optShisanhyoPrintYoyakuTaniKbn1.Text = "千円"
        '
        'optShisanhyoPrintYoyakuTaniKbn0
        '
        Me.optShisanhyoPrintYoyakuTaniKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optShisanhyoPrintYoyakuTaniKbn0.Name = "optShisanhyoPrintYoyakuTaniKbn0"
        Me.optShisanhyoPrintYoyakuTaniKbn0.Size = New System.Drawing.Size(48, 20)
        Me.optShisanhyoPrintYoyakuTaniKbn0.TabIndex = 1
        Me.optShisanhyoPrintYoyakuTaniKbn0.TabStop = True
        Me.optShisanhyoPrintYoyakuTaniKbn0.Text = "円"
        '
        'gpbShisanhyoGensonSonshituKbn
        '
        Me.gpbShisanhyoGensonSonshituKbn.Controls.Add(Me.optShisanhyoGensonSonshituKbn0)
        Me.gpbShisanhyoGensonSonshituKbn.Controls.Add(Me.optShisanhyoGensonSonshituKbn1)
        Me.gpbShisanhyoGensonSonshituKbn.Controls.Add(Me.uclShisanhyoGensonSonshituKbn)
        Me.gpbShisanhyoGensonSonshituKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance33.ForeColor = System.Drawing.Color.Blue
        Me.gpbShisanhyoGensonSonshituKbn.HeaderAppearance = Appearance33
        Me.gpbShisanhyoGensonSonshituKbn.Location = New System.Drawing.Point(24, 265)
        Me.gpbShisanhyoGensonSonshituKbn.Name = "gpbShisanhyoGensonSonshituKbn"
        Me.gpbShisanhyoGensonSonshituKbn.Size = New System.Drawing.Size(360, 52)
        Me.gpbShisanhyoGensonSonshituKbn.TabIndex = 8
        Me.gpbShisanhyoGensonSonshituKbn.Text = "減損損失累計額"
        '
        'optShisanhyoGensonSonshituKbn0
        '
        Me.optShisanhyoGensonSonshituKbn0.Location = New System.Drawing.Point(264, 24)
        Me.optShisanhyoGensonSonshituKbn0.Name = "optShisanhyoGensonSonshituKbn0"
        Me.optShisanhyoGensonSonshituKbn0.Size = New System.Drawing.Size(66, 20)
        Me.optShisanhyoGensonSonshituKbn0.TabIndex = 3
        Me.optShisanhyoGensonSonshituKbn0.TabStop = True
        Me.optShisanhyoGensonSonshituKbn0.Text = "いいえ"
        '
        'optShisanhyoGensonSonshituKbn1
        '
        Me.optShisanhyoGensonSonshituKbn1.Location = New System.Drawing.Point(200, 24)
        Me.optShisanhyoGensonSonshituKbn1.Name = "optShisanhyoGensonSonshituKbn1"
        Me.optShisanhyoGensonSonshituKbn1.Size = New System.Drawing.Size(54, 20)
        Me.optShisanhyoGensonSonshituKbn1.TabIndex = 2
        Me.optShisanhyoGensonSonshituKbn1.TabStop = True
        Me.optShisanhyoGensonSonshituKbn1.Text = "はい"
        '
        'uclShisanhyoGensonSonshituKbn
        '
        Me.uclShisanhyoGensonSonshituKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclShisanhyoGensonSonshituKbn.Name = "uclShisanhyoGensonSonshituKbn"
        Me.uclShisanhyoGensonSonshituKbn.Size = New System.Drawing.Size(176, 20)
        Me.uclShisanhyoGensonSonshituKbn.TabIndex = 1
        Me.uclShisanhyoGensonSonshituKbn.TabStop = False
        Me.uclShisanhyoGensonSonshituKbn.Text = "減価償却累計額と合算する"
        '
        'gpbShisanhyoSonekiKariKashiKbn
        '
        Me.gpbShisanhyoSonekiKariKashiKbn.Controls.Add(Me.optShisanhyoSonekiKariKashiKbn1)
        Me.gpbShisanhyoSonekiKariKashiKbn.Controls.Add(Me.optShisanhyoSonekiKariKashiKbn0)
        Me.gpbShisanhyoSonekiKariKashiKbn.Controls.Add(Me.uclShisanhyoSonekiKariKashiKbn)
        Me.gpbShisanhyoSonekiKariKashiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance46.ForeColor = System.Drawing.Color.Blue
        Me.gpbShisanhyoSonekiKariKashiKbn.HeaderAppearance = Appearance46
        Me.gpbShisanhyoSonekiKariKashiKbn.Location = New System.Drawing.Point(24, 321)
        Me.gpbShisanhyoSonekiKariKashiKbn.Name = "gpbShisanhyoSonekiKariKashiKbn"
        Me.gpbShisanhyoSonekiKariKashiKbn.Size = New System.Drawing.Size(360, 72)
        Me.gpbShisanhyoSonekiKariKashiKbn.TabIndex = 9
        Me.gpbShisanhyoSonekiKariKashiKbn.Text = "損益計算書小計欄の借貸金額"
        '
        'optShisanhyoSonekiKariKashiKbn1
        '
        Me.optShisanhyoSonekiKariKashiKbn1.Location = New System.Drawing.Point(112, 48)
        Me.optShisanhyoSonekiKariKashiKbn1.Name = "optShisanhyoSonekiKariKashiKbn1"
        Me.optShisanhyoSonekiKariKashiKbn1.Size = New System.Drawing.Size(216, 20)
        Me.optShisanhyoSonekiKariKashiKbn1.TabIndex = 3
        Me.optShisanhyoSonekiKariKashiKbn1.TabStop = True
        Me.optShisanhyoSonekiKariKashiKbn1.Text = "借方貸方の発生金額を出力"
        '
        'optShisanhyoSonekiKariKashiKbn0
        '
        Me.optShisanhyoSonekiKariKashiKbn0.Location = New System.Drawing.Point(112, 24)
        Me.optShisanhyoSonekiKariKashiKbn0.Name = "optShisanhyoSonekiKariKashiKbn0"
        Me.optShisanhyoSonekiKariKashiKbn0.Size = New System.Drawing.Size(128, 20)
        Me.optShisanhyoSonekiKariKashiKbn0.TabIndex = 2
        Me.optShisanhyoSonekiKariKashiKbn0.TabStop = True
        Me.optShisanhyoSonekiKariKashiKbn0.Text = "相殺して出力"
        '
        'uclShisanhyoSonekiKariKashiKbn
        '
        Me.uclShisanhyoSonekiKariKashiKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclShisanhyoSonekiKariKashiKbn.Name = "uclShisanhyoSonekiKariKashiKbn"
        Me.uclShisanhyoSonekiKariKashiKbn.Size = New System.Drawing.Size(88, 20)
        Me.uclShisanhyoSonekiKariKashiKbn.TabIndex = 1
        Me.uclShisanhyoSonekiKariKashiKbn.TabStop = False
        Me.uclShisanhyoSonekiKariKashiKbn.Text = "出力方法"
        '
        'lblTypeStyle
        '
        Me.lblTypeStyle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTypeStyle.Location = New System.Drawing.Point(398, 12)
        Me.lblTypeStyle.Name = "lblTypeStyle"
        Me.lblTypeStyle.Size = New System.Drawing.Size(152, 20)
        Me.lblTypeStyle.TabIndex = 10
        Me.lblTypeStyle.Text = "＜＜タイプ別様式＞＞"
        '
        'pnlHakushi
        '
        Me.pnlHakushi.Controls.Add(Me.gpbHakushiShisanhyoUchiwakeSettei)
        Me.pnlHakushi.Controls.Add(Me.gpbHakushiShisanhyoGyokanKbn)
        Me.pnlHakushi.Controls.Add(Me.gpbHakushiShisanhyoHojoMeisaiKbn)
        Me.pnlHakushi.Controls.Add(Me.gpbHakushiShisanhyoFukugokanjoKbn)
        Me.pnlHakushi.Controls.Add(Me.gpbHakushiShisanhyoShutsuryokuKbn)
        Me.pnlHakushi.Location = New System.Drawing.Point(398, 32)
        Me.pnlHakushi.Name = "pnlHakushi"
        Me.pnlHakushi.Size = New System.Drawing.Size(440, 468)
        Me.pnlHakushi.TabIndex = 11
        Me.pnlHakushi.Visible = False
        '
        'gpbHakushiShisanhyoUchiwakeSettei
        '
        Me.gpbHakushiShisanhyoUchiwakeSettei.Controls.Add(Me.btnUchiwakeSettei)
        Me.gpbHakushiShisanhyoUchiwakeSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance30.ForeColor = System.Drawing.Color.Blue
        Me.gpbHakushiShisanhyoUchiwakeSettei.HeaderAppearance = Appearance30
        Me.gpbHakushiShisanhyoUchiwakeSettei.Location = New System.Drawing.Point(0, 352)
        Me.gpbHakushiShisanhyoUchiwakeSettei.Name = "gpbHakushiShisanhyoUchiwakeSettei"
        Me.gpbHakushiShisanhyoUchiwakeSettei.Size = New System.Drawing.Size(128, 72)
        Me.gpbHakushiShisanhyoUchiwakeSettei.TabIndex = 9
        Me.gpbHakushiShisanhyoUchiwakeSettei.Text = "内訳設定"
        '
        'btnUchiwakeSettei
        '
        Me.btnUchiwakeSettei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnUchiwakeSettei.ExecuteEnterClick = False
        Me.btnUchiwakeSettei.Location = New System.Drawing.Point(22, 23)
        Me.btnUchiwakeSettei.MoveShiftEnter = True
        Me.btnUchiwakeSettei.Name = "btnUchiwakeSettei"
        Me.btnUchiwakeSettei.Size = New System.Drawing.Size(88, 32)
        Me.btnUchiwakeSettei.TabIndex = 0
        Me.btnUchiwakeSettei.Text = "内訳設定"
        Me.btnUchiwakeSettei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbHakushiShisanhyoGyokanKbn
        '
        Me.gpbHakushiShisanhyoGyokanKbn.Controls.Add(Me.optHakushiShisanhyoGyokanKbn3)
        Me.gpbHakushiShisanhyoGyokanKbn.Controls.Add(Me.optHakushiShisanhyoGyokanKbn2)
        Me.gpbHakushiShisanhyoGyokanKbn.Controls.Add(Me.optHakushiShisanhyoGyokanKbn1)
        Me.gpbHakushiShisanhyoGyokanKbn.Controls.Add(Me.optHakushiShisanhyoGyokanKbn0)
        Me.gpbHakushiShisanhyoGyokanKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance44.ForeColor = System.Drawing.Color.Blue
        Me.gpbHakushiShisanhyoGyokanKbn.HeaderAppearance = Appearance44
        Me.gpbHakushiShisanhyoGyokanKbn.Location = New System.Drawing.Point(0, 296)
        Me.gpbHakushiShisanhyoGyokanKbn.Name = "gpbHakushiShisanhyoGyokanKbn"
        Me.gpbHakushiShisanhyoGyokanKbn.Size = New System.Drawing.Size(312, 52)
        Me.gpbHakushiShisanhyoGyokanKbn.TabIndex = 8
        Me.gpbHakushiShisanhyoGyokanKbn.Text = "行間"
        '
        'optHakushiShisanhyoGyokanKbn3
        '
        Me.optHakushiShisanhyoGyokanKbn3.Location = New System.Drawing.Point(216, 24)
        Me.optHakushiShisanhyoGyokanKbn3.Name = "optHakushiShisanhyoGyokanKbn3"
        Me.optHakushiShisanhyoGyokanKbn3.Size = New System.Drawing.Size(56, 20)
        Me.optHakushiShisanhyoGyokanKbn3.TabIndex = 4
        Me.optHakushiShisanhyoGyokanKbn3.TabStop = True
        Me.optHakushiShisanhyoGyokanKbn3.Text = "小"
        '
        'optHakushiShisanhyoGyokanKbn2
        '
        Me.optHakushiShisanhyoGyokanKbn2.Location = New System.Drawing.Point(152, 24)
        Me.optHakushiShisanhyoGyokanKbn2.Name = "optHakushiShisanhyoGyokanKbn2"
        Me.optHakushiShisanhyoGyokanKbn2.Size = New System.Drawing.Size(56, 20)
        Me.optHakushiShisanhyoGyokanKbn2.TabIndex = 3
        Me.optHakushiShisanhyoGyokanKbn2.TabStop = True
        Me.optHakushiShisanhyoGyokanKbn2.Text = "中"
        '
        'optHakushiShisanhyoGyokanKbn1
        '
        Me.optHakushiShisanhyoGyokanKbn1.Location = New System.Drawing.Point(88, 24)
        Me.optHakushiShisanhyoGyokanKbn1.Name = "optHakushiShisanhyoGyokanKbn1"
        Me.optHakushiShisanhyoGyokanKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optHakushiShisanhyoGyokanKbn1.TabIndex = 2
        Me.optHakushiShisanhyoGyokanKbn1.TabStop = True
        Me.optHakushiShisanhyoGyokanKbn1.Text = "大"
        '
        'optHakushiShisanhyoGyokanKbn0
        '
        Me.optHakushiShisanhyoGyokanKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optHakushiShisanhyoGyokanKbn0.Name = "optHakushiShisanhyoGyokanKbn0"
        Me.optHakushiShisanhyoGyokanKbn0.Size = New System.Drawing.Size(64, 20)
        Me.optHakushiShisanhyoGyokanKbn0.TabIndex = 1
        Me.optHakushiShisanhyoGyokanKbn0.TabStop = True
        Me.optHakushiShisanhyoGyokanKbn0.Text = "自動"
        '
        'gpbHakushiShisanhyoHojoMeisaiKbn
        '
        Me.gpbHakushiShisanhyoHojoMeisaiKbn.Controls.Add(Me.pnlHakushiShisanhyoZandakaNashiHojoKbn)
        Me.gpbHakushiShisanhyoHojoMeisaiKbn.Controls.Add(Me.pnlHakushiShisanhyoHojoMeisaiKbn)
        Me.gpbHakushiShisanhyoHojoMeisaiKbn.Controls.Add(Me.uclHakushiShisanhyoZandakaNashiHojoKbn)
        Me.gpbHakushiShisanhyoHojoMeisaiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance45.ForeColor = System.Drawing.Color.Blue
        Me.gpbHakushiShisanhyoHojoMeisaiKbn.HeaderAppearance = Appearance45
        Me.gpbHakushiShisanhyoHojoMeisaiKbn.Location = New System.Drawing.Point(0, 216)
        Me.gpbHakushiShisanhyoHojoMeisaiKbn.Name = "gpbHakushiShisanhyoHojoMeisaiKbn"
        Me.gpbHakushiShisanhyoHojoMeisaiKbn.Size = New System.Drawing.Size(440, 72)
        Me.gpbHakushiShisanhyoHojoMeisaiKbn.TabIndex = 7
        Me.gpbHakushiShisanhyoHojoMeisaiKbn.Text = "補助明細"
        '
        'pnlHakushiShisanhyoZandakaNashiHojoKbn
        '
        Me.pnlHakushiShisanhyoZandakaNashiHojoKbn.Controls.Add(Me.optHakushiShisanhyoZandakaNashiHojoKbn1)
        Me.pnlHakushiShisanhyoZandakaNashiHojoKbn.Controls.Add(Me.optHakushiShisanhyoZandakaNashiHojoKbn0)
        Me.pnlHakushiShisanhyoZandakaNashiHojoKbn.Location = New System.Drawing.Point(272, 48)
        Me.pnlHakushiShisanhyoZandakaNashiHojoKbn.Name = "pnlHakushiShisanhyoZandakaNashiHojoKbn"
        Me.pnlHakushiShisanhyoZandakaNashiHojoKbn.Size = New System.Drawing.Size(136, 20)
        Me.pnlHakushiShisanhyoZandakaNashiHojoKbn.TabIndex = 3
        '
        'optHakushiShisanhyoZandakaNashiHojoKbn1
        '
        Me.optHakushiShisanhyoZandakaNashiHojoKbn1.Location = New System.Drawing.Point(0, 0)
        Me.optHakushiShisanhyoZandakaNashiHojoKbn1.Name = "optHakushiShisanhyoZandakaNashiHojoKbn1"
        Me.optHakushiShisanhyoZandakaNashiHojoKbn1.Size = New System.Drawing.Size(62, 20)
        Me.optHakushiShisanhyoZandakaNashiHojoKbn1.TabIndex = 1
        Me.optHakushiShisanhyoZandakaNashiHojoKbn1.TabStop = True
        Me.optHakushiShisanhyoZandakaNashiHojoKbn1.Text = "はい"
        '
        'optHakushiShisanhyoZandakaNashiHojoKbn0
        '
        Me.optHakushiShisanhyoZandakaNashiHojoKbn0.Location = New System.Drawing.Point(70, 0)
        Me.optHakushiShisanhyoZandakaNashiHojoKbn0.Name = "optHakushiShisanhyoZandakaNashiHojoKbn0"
        Me.optHakushiShisanhyoZandakaNashiHojoKbn0.Size = New System.Drawing.Size(66, 20)
        Me.optHakushiShisanhyoZandakaNashiHojoKbn0.TabIndex = 2
        Me.optHakushiShisanhyoZandakaNashiHojoKbn0.TabStop = True
        Me.optHakushiShisanhyoZandakaNashiHojoKbn0.Text = "いいえ"
        '
        'pnlHakushiShisanhyoHojoMeisaiKbn
        '
        Me.pnlHakushiShisanhyoHojoMeisaiKbn.Controls.Add(Me.optHakushiShisanhyoHojoMeisaiKbn0)
        Me.pnlHakushiShisanhyoHojoMeisaiKbn.Controls.Add(Me.optHakushiShisanhyoHojoMeisaiKbn1)
        Me.pnlHakushiShisanhyoHojoMeisaiKbn.Location = New System.Drawing.Point(16, 24)
        Me.pnlHakushiShisanhyoHojoMeisaiKbn.Name = "pnlHakushiShisanhyoHojoMeisaiKbn"
        Me.pnlHakushiShisanhyoHojoMeisaiKbn.Size = New System.Drawing.Size(192, 20)
        Me.pnlHakushiShisanhyoHojoMeisaiKbn.TabIndex = 1
        '
        'optHakushiShisanhyoHojoMeisaiKbn0
        '
        Me.optHakushiShisanhyoHojoMeisaiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optHakushiShisanhyoHojoMeisaiKbn0.Name = "optHakushiShisanhyoHojoMeisaiKbn0"
        Me.optHakushiShisanhyoHojoMeisaiKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optHakushiShisanhyoHojoMeisaiKbn0.TabIndex = 1
        Me.optHakushiShisanhyoHojoMeisaiKbn0.TabStop = True
        Me.optHakushiShisanhyoHojoMeisaiKbn0.Text = "出力しない"
        '
        'optHakushiShisanhyoHojoMeisaiKbn1
        '
        Me.optHakushiShisanhyoHojoMeisaiKbn1.Location = New System.Drawing.Point(104, 0)
        Me.optHakushiShisanhyoHojoMeisaiKbn1.Name = "optHakushiShisanhyoHojoMeisaiKbn1"
        Me.optHakushiShisanhyoHojoMeisaiKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optHakushiShisanhyoHojoMeisaiKbn1.TabIndex = 2
        Me.optHakushiShisanhyoHojoMeisaiKbn1.TabStop = True
        Me.optHakushiShisanhyoHojoMeisaiKbn1.Text = "出力する"
        '
        'uclHakushiShisanhyoZandakaNashiHojoKbn
        '
        Me.uclHakushiShisanhyoZandakaNashiHojoKbn.Location = New System.Drawing.Point(56, 48)
        Me.uclHakushiShisanhyoZandakaNashiHojoKbn.Name = "uclHakushiShisanhyoZandakaNashiHojoKbn"
        Me.uclHakushiShisanhyoZandakaNashiHojoKbn.Size = New System.Drawing.Size(208, 20)
        Me.uclHakushiShisanhyoZandakaNashiHojoKbn.TabIndex = 2
        Me.uclHakushiShisanhyoZandakaNashiHojoKbn.TabStop = False
        Me.uclHakushiShisanhyoZandakaNashiHojoKbn.Text = "残高のない補助も出力する"
        '
        'gpbHakushiShisanhyoFukugokanjoKbn
        '
        Me.gpbHakushiShisanhyoFukugokanjoKbn.Controls.Add(Me.optHakushiShisanhyoFukugokanjoKbn0)
        Me.gpbHakushiShisanhyoFukugokanjoKbn.Controls.Add(Me.optHakushiShisanhyoFukugokanjoKbn1)
        Me.gpbHakushiShisanhyoFukugokanjoKbn.Controls.Add(Me.uclHakushiShisanhyoFukugokanjoKbn)
        Me.gpbHakushiShisanhyoFukugokanjoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbHakushiShisanhyoFukugokanjoKbn.HeaderAppearance = Appearance3
        Me.gpbHakushiShisanhyoFukugokanjoKbn.Location = New System.Drawing.Point(0, 160)
        Me.gpbHakushiShisanhyoFukugokanjoKbn.Name = "gpbHakushiShisanhyoFukugokanjoKbn"
        Me.gpbHakushiShisanhyoFukugokanjoKbn.Size = New System.Drawing.Size(352, 52)
        Me.gpbHakushiShisanhyoFukugokanjoKbn.TabIndex = 3
        Me.gpbHakushiShisanhyoFukugokanjoKbn.Text = "複合(諸口)勘定に発生がある場合"
        '
        'optHakushiShisanhyoFukugokanjoKbn0
        '
        Me.optHakushiShisanhyoFukugokanjoKbn0.Location = New System.Drawing.Point(232, 24)
        Me.optHakushiShisanhyoFukugokanjoKbn0.Name = "optHakushiShisanhyoFukugokanjoKbn0"
        Me.optHakushiShisanhyoFukugokanjoKbn0.Size = New System.Drawing.Size(66, 20)
        Me.optHakushiShisanhyoFukugokanjoKbn0.TabIndex = 3
        Me.optHakushiShisanhyoFukugokanjoKbn0.TabStop = True
        Me.optHakushiShisanhyoFukugokanjoKbn0.Text = "いいえ"
        '
        'optHakushiShisanhyoFukugokanjoKbn1
        '
        Me.optHakushiShisanhyoFukugokanjoKbn1.Location = New System.Drawing.Point(160, 24)
        Me.optHakushiShisanhyoFukugokanjoKbn1.Name = "optHakushiShisanhyoFukugokanjoKbn1"
        Me.optHakushiShisanhyoFukugokanjoKbn1.Size = New System.Drawing.Size(62, 20)
        Me.optHakushiShisanhyoFukugokanjoKbn1.TabIndex = 2
        Me.optHakushiShisanhyoFukugokanjoKbn1.TabStop = True
        Me.optHakushiShisanhyoFukugokanjoKbn1.Text = "はい"
        '
        'uclHakushiShisanhyoFukugokanjoKbn
        '
        Me.uclHakushiShisanhyoFukugokanjoKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclHakushiShisanhyoFukugokanjoKbn.Name = "uclHakushiShisanhyoFukugokanjoKbn"
        Me.uclHakushiShisanhyoFukugokanjoKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclHakushiShisanhyoFukugokanjoKbn.TabIndex = 1
        Me.uclHakushiShisanhyoFukugokanjoKbn.TabStop = False
        Me.uclHakushiShisanhyoFukugokanjoKbn.Text = "科目明細を出力する"
        '
        'gpbHakushiShisanhyoShutsuryokuKbn
        '
        Me.gpbHakushiShisanhyoShutsuryokuKbn.Controls.Add(Me.pnlHakushiKoseihiOutputKbn)
        Me.gpbHakushiShisanhyoShutsuryokuKbn.Controls.Add(Me.pnlHakushiKamokuCodeOutputKbn)
        Me.gpbHakushiShisanhyoShutsuryokuKbn.Controls.Add(Me.pnlHakushiJimushoNameOutputKbn)
        Me.gpbHakushiShisanhyoShutsuryokuKbn.Controls.Add(Me.pnlHakushiKomonsakiNumberOutputKbn)
        Me.gpbHakushiShisanhyoShutsuryokuKbn.Controls.Add(Me.uclHakushiKoseihiOutputKbn)
        Me.gpbHakushiShisanhyoShutsuryokuKbn.Controls.Add(Me.uclHakushiKamokuCodeOutputKbn)
        Me.gpbHakushiShisanhyoShutsuryokuKbn.Controls.Add(Me.uclHakushiJimushoNameOutputKbn)
        Me.gpbHakushiShisanhyoShutsuryokuKbn.Controls.Add(Me.uclHakushiKomonsakiNumberOutputKbn)
        Me.gpbHakushiShisanhyoShutsuryokuKbn.Controls.Add(Me.pnlHakushiShisanhyoRedKouseihiKbn)
        Me.gpbHakushiShisanhyoShutsuryokuKbn.Controls.Add(Me.uclHakushiShisanhyoRedKouseihiKbn)
        Me.gpbHakushiShisanhyoShutsuryokuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance25.ForeColor = System.Drawing.Color.Blue
        Me.gpbHakushiShisanhyoShutsuryokuKbn.HeaderAppearance = Appearance25
        Me.gpbHakushiShisanhyoShutsuryokuKbn.Location = New System.Drawing.Point(0, 0)
        Me.gpbHakushiShisanhyoShutsuryokuKbn.Name = "gpbHakushiShisanhyoShutsuryokuKbn"
        Me.gpbHakushiShisanhyoShutsuryokuKbn.Size = New System.Drawing.Size(440, 152)
        Me.gpbHakushiShisanhyoShutsuryokuKbn.TabIndex = 1
        Me.gpbHakushiShisanhyoShutsuryokuKbn.Text = "出力選択"
        '
        'pnlHakushiKoseihiOutputKbn
        '
        Me.pnlHakushiKoseihiOutputKbn.Controls.Add(Me.optHakushiKoseihiOutputKbn1)
        Me.pnlHakushiKoseihiOutputKbn.Controls.Add(Me.optHakushiKoseihiOutputKbn0)
        Me.pnlHakushiKoseihiOutputKbn.Location = New System.Drawing.Point(152, 95)
        Me.pnlHakushiKoseihiOutputKbn.Name = "pnlHakushiKoseihiOutputKbn"
        Me.pnlHakushiKoseihiOutputKbn.Size = New System.Drawing.Size(200, 20)
        Me.pnlHakushiKoseihiOutputKbn.TabIndex = 8
        '
        'optHakushiKoseihiOutputKbn1
        '
        Me.optHakushiKoseihiOutputKbn1.Location = New System.Drawing.Point(105, 0)
        Me.optHakushiKoseihiOutputKbn1.Name = "optHakushiKoseihiOutputKbn1"
        Me.optHakushiKoseihiOutputKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optHakushiKoseihiOutputKbn1.TabIndex = 2
        Me.optHakushiKoseihiOutputKbn1.TabStop = True
        Me.optHakushiKoseihiOutputKbn1.Text = "出力する"
        '
        'optHakushiKoseihiOutputKbn0
        '
        Me.optHakushiKoseihiOutputKbn0.Location = New System.Drawing.Point(8, 0)
        Me.optHakushiKoseihiOutputKbn0.Name = "optHakushiKoseihiOutputKbn0"
        Me.optHakushiKoseihiOutputKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optHakushiKoseihiOutputKbn0.TabIndex = 1
        Me.optHakushiKoseihiOutputKbn0.TabStop = True
        Me.optHakushiKoseihiOutputKbn0.Text = "出力しない"
        '
        'pnlHakushiKamokuCodeOutputKbn
        '
        Me.pnlHakushiKamokuCodeOutputKbn.Controls.Add(Me.optHakushiKamokuCodeOutputKbn1)
        Me.pnlHakushiKamokuCodeOutputKbn.Controls.Add(Me.optHakushiKamokuCodeOutputKbn0)
        Me.pnlHakushiKamokuCodeOutputKbn.Location = New System.Drawing.Point(152, 71)
        Me.pnlHakushiKamokuCodeOutputKbn.Name = "pnlHakushiKamokuCodeOutputKbn"
        Me.pnlHakushiKamokuCodeOutputKbn.Size = New System.Drawing.Size(200, 20)
        Me.pnlHakushiKamokuCodeOutputKbn.TabIndex = 6
        '
        'optHakushiKamokuCodeOutputKbn1
        '
        Me.optHakushiKamokuCodeOutputKbn1.Location = New System.Drawing.Point(105, 0)
        Me.optHakushiKamokuCodeOutputKbn1.Name = "optHakushiKamokuCodeOutputKbn1"
        Me.optHakushiKamokuCodeOutputKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optHakushiKamokuCodeOutputKbn1.TabIndex = 2
        Me.optHakushiKamokuCodeOutputKbn1.TabStop = True
        Me.optHakushiKamokuCodeOutputKbn1.Text = "出力する"
        '
        'optHakushiKamokuCodeOutputKbn0
        '
        Me.optHakushiKamokuCodeOutputKbn0.Location = New System.Drawing.Point(8, 0)
        Me.optHakushiKamokuCodeOutputKbn0.Name = "optHakushiKamokuCodeOutputKbn0"
        Me.optHakushiKamokuCodeOutputKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optHakushiKamokuCodeOutputKbn0.TabIndex = 1
        Me.optHakushiKamokuCodeOutputKbn0.TabStop = True
        Me.optHakushiKamokuCodeOutputKbn0.Text = "出力しない"
        '
        'pnlHakushiJimushoNameOutputKbn
        '
        Me.pnlHakushiJimushoNameOutputKbn.Controls.Add(Me.optHakushiJimushoNameOutputKbn1)
        Me.pnlHakushiJimushoNameOutputKbn.Controls.Add(Me.optHakushiJimushoNameOutputKbn0)
        Me.pnlHakushiJimushoNameOutputKbn.Location = New System.Drawing.Point(152, 47)
        Me.pnlHakushiJimushoNameOutputKbn.Name = "pnlHakushiJimushoNameOutputKbn"
        Me.pnlHakushiJimushoNameOutputKbn.Size = New System.Drawing.Size(200, 20)
        Me.pnlHakushiJimushoNameOutputKbn.TabIndex = 4
        '
        'optHakushiJimushoNameOutputKbn1
        '
        Me.optHakushiJimushoNameOutputKbn1.Location = New System.Drawing.Point(105, 0)
        Me.optHakushiJimushoNameOutputKbn1.Name = "optHakushiJimushoNameOutputKbn1"
        Me.optHakushiJimushoNameOutputKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optHakushiJimushoNameOutputKbn1.TabIndex = 2
        Me.optHakushiJimushoNameOutputKbn1.TabStop = True
        Me.optHakushiJimushoNameOutputKbn1.Text = "出力する"
        '
        'optHakushiJimushoNameOutputKbn0
        '
        Me.optHakushiJimushoNameOutputKbn0.Location = New System.Drawing.Point(8, 0)
        Me.optHakushiJimushoNameOutputKbn0.Name = "optHakushiJimushoNameOutputKbn0"
        Me.optHakushiJimushoNameOutputKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optHakushiJimushoNameOutputKbn0.TabIndex = 1
        Me.optHakushiJimushoNameOutputKbn0.TabStop = True
        Me.optHakushiJimushoNameOutputKbn0.Text = "出力しない"
        '
        'pnlHakushiKomonsakiNumberOutputKbn
        '
        Me.pnlHakushiKomonsakiNumberOutputKbn.Controls.Add(Me.optHakushiKomonsakiNumberOutputKbn0)
        Me.pnlHakushiKomonsakiNumberOutputKbn.Controls.Add(Me.optHakushiKomonsakiNumberOutputKbn1)
        Me.pnlHakushiKomonsakiNumberOutputKbn.Location = New System.Drawing.Point(152, 23)
        Me.pnlHakushiKomonsakiNumberOutputKbn.Name = "pnlHakushiKomonsakiNumberOutputKbn"
        Me.pnlHakushiKomonsakiNumberOutputKbn.Size = New System.Drawing.Size(200, 20)
        Me.pnlHakushiKomonsakiNumberOutputKbn.TabIndex = 2
        '
        'optHakushiKomonsakiNumberOutputKbn0
        '
        Me.optHakushiKomonsakiNumberOutputKbn0.Location = New System.Drawing.Point(8, 0)
        Me.optHakushiKomonsakiNumberOutputKbn0.Name = "optHakushiKomonsakiNumberOutputKbn0"
        Me.optHakushiKomonsakiNumberOutputKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optHakushiKomonsakiNumberOutputKbn0.TabIndex = 1
        Me.optHakushiKomonsakiNumberOutputKbn0.TabStop = True
        Me.optHakushiKomonsakiNumberOutputKbn0.Text = "出力しない"
        '
        'optHakushiKomonsakiNumberOutputKbn1
        '
        Me.optHakushiKomonsakiNumberOutputKbn1.Location = New System.Drawing.Point(105, 0)
        Me.optHakushiKomonsakiNumberOutputKbn1.Name = "optHakushiKomonsakiNumberOutputKbn1"
        Me.optHakushiKomonsakiNumberOutputKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optHakushiKomonsakiNumberOutputKbn1.TabIndex = 2
        Me.optHakushiKomonsakiNumberOutputKbn1.TabStop = True
        Me.optHakushiKomonsakiNumberOutputKbn1.Text = "出力する"
        '
        'uclHakushiKoseihiOutputKbn
        '
        Me.uclHakushiKoseihiOutputKbn.Location = New System.Drawing.Point(16, 96)
        Me.uclHakushiKoseihiOutputKbn.Name = "uclHakushiKoseihiOutputKbn"
        Me.uclHakushiKoseihiOutputKbn.Size = New System.Drawing.Size(136, 16)
        Me.uclHakushiKoseihiOutputKbn.TabIndex = 7
        Me.uclHakushiKoseihiOutputKbn.TabStop = False
        Me.uclHakushiKoseihiOutputKbn.Text = "構成比"
        '
        'uclHakushiKamokuCodeOutputKbn
        '
        Me.uclHakushiKamokuCodeOutputKbn.Location = New System.Drawing.Point(16, 72)
        Me.uclHakushiKamokuCodeOutputKbn.Name = "uclHakushiKamokuCodeOutputKbn"
        Me.uclHakushiKamokuCodeOutputKbn.Size = New System.Drawing.Size(136, 16)
        Me.uclHakushiKamokuCodeOutputKbn.TabIndex = 5
        Me.uclHakushiKamokuCodeOutputKbn.TabStop = False
        Me.uclHakushiKamokuCodeOutputKbn.Text = "科目コード"
        '
        'uclHakushiJimushoNameOutputKbn
        '
        Me.uclHakushiJimushoNameOutputKbn.Location = New System.Drawing.Point(16, 48)
        Me.uclHakushiJimushoNameOutputKbn.Name = "uclHakushiJimushoNameOutputKbn"
        Me.uclHakushiJimushoNameOutputKbn.Size = New System.Drawing.Size(136, 16)
        Me.uclHakushiJimushoNameOutputKbn.TabIndex = 3
        Me.uclHakushiJimushoNameOutputKbn.TabStop = False
        Me.uclHakushiJimushoNameOutputKbn.Text = "会計事務所名"
        '
        'uclHakushiKomonsakiNumberOutputKbn
        '
        Me.uclHakushiKomonsakiNumberOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclHakushiKomonsakiNumberOutputKbn.Name = "uclHakushiKomonsakiNumberOutputKbn"
        Me.uclHakushiKomonsakiNumberOutputKbn.Size = New System.Drawing.Size(136, 16)
        Me.uclHakushiKomonsakiNumberOutputKbn.TabIndex = 1
        Me.uclHakushiKomonsakiNumberOutputKbn.TabStop = False
        Me.uclHakushiKomonsakiNumberOutputKbn.Text = "顧問先№"
        '
        'pnlHakushiShisanhyoRedKouseihiKbn
        '
        Me.pnlHakushiShisanhyoRedKouseihiKbn.Controls.Add(Me.optHakushiShisanhyoRedKouseihiKbn1)
        Me.pnlHakushiShisanhyoRedKouseihiKbn.Controls.Add(Me.optHakushiShisanhyoRedKouseihiKbn0)
        Me.pnlHakushiShisanhyoRedKouseihiKbn.Location = New System.Drawing.Point(152, 121)
        Me.pnlHakushiShisanhyoRedKouseihiKbn.Name = "pnlHakushiShisanhyoRedKouseihiKbn"
        Me.pnlHakushiShisanhyoRedKouseihiKbn.Size = New System.Drawing.Size(200, 20)
        Me.pnlHakushiShisanhyoRedKouseihiKbn.TabIndex = 10
        '
        'optHakushiShisanhyoRedKouseihiKbn1
        '
        Me.optHakushiShisanhyoRedKouseihiKbn1.Location = New System.Drawing.Point(105, 0)
        Me.optHakushiShisanhyoRedKouseihiKbn1.Name = "optHakushiShisanhyoRedKouseihiKbn1"
        Me.optHakushiShisanhyoRedKouseihiKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optHakushiShisanhyoRedKouseihiKbn1.TabIndex = 2
        Me.optHakushiShisanhyoRedKouseihiKbn1.TabStop = True
        Me.optHakushiShisanhyoRedKouseihiKbn1.Text = "出力する"
        '
        'optHakushiShisanhyoRedKouseihiKbn0
        '
        Me.optHakushiShisanhyoRedKouseihiKbn0.Location = New System.Drawing.Point(8, 0)
        Me.optHakushiShisanhyoRedKouseihiKbn0.Name = "optHakushiShisanhyoRedKouseihiKbn0"
        Me.optHakushiShisanhyoRedKouseihiKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optHakushiShisanhyoRedKouseihiKbn0.TabIndex = 1
        Me.optHakushiShisanhyoRedKouseihiKbn0.TabStop = True
        Me.optHakushiShisanhyoRedKouseihiKbn0.Text = "出力しない"
        '
        'uclHakushiShisanhyoRedKouseihiKbn
        '
        Me.uclHakushiShisanhyoRedKouseihiKbn.Location = New System.Drawing.Point(16, 120)
        Me.uclHakushiShisanhyoRedKouseihiKbn.Name = "uclHakushiShisanhyoRedKouseihiKbn"
        Me.uclHakushiShisanhyoRedKouseihiKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclHakushiShisanhyoRedKouseihiKbn.TabIndex = 9
        Me.uclHakushiShisanhyoRedKouseihiKbn.TabStop = False
        Me.uclHakushiShisanhyoRedKouseihiKbn.Text = "赤字の構成比"
        '
        'optHakushiGenkinOutputKbn1
        '
        Me.optHakushiGenkinOutputKbn1.Location = New System.Drawing.Point(0, 0)
        Me.optHakushiGenkinOutputKbn1.Name = "optHakushiGenkinOutputKbn1"
        Me.optHakushiGenkinOutputKbn1.Size = New System.Drawing.Size(104, 24)
        Me.optHakushiGenkinOutputKbn1.TabIndex = 0
        '
        'gpbFormShisanhyoFukugokanjoKbn
        '
        Me.gpbFormShisanhyoFukugokanjoKbn.Controls.Add(Me.optFormShisanhyoFukugokanjoKbn0)
        Me.gpbFormShisanhyoFukugokanjoKbn.Controls.Add(Me.optFormShisanhyoFukugokanjoKbn1)
        Me.gpbFormShisanhyoFukugokanjoKbn.Controls.Add(Me.uclFormShisanhyoFukugokanjoKbn)
        Me.gpbFormShisanhyoFukugokanjoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance36.ForeColor = System.Drawing.Color.Blue
        Me.gpbFormShisanhyoFukugokanjoKbn.HeaderAppearance = Appearance36
        Me.gpbFormShisanhyoFukugokanjoKbn.Location = New System.Drawing.Point(0, 112)
        Me.gpbFormShisanhyoFukugokanjoKbn.Name = "gpbFormShisanhyoFukugokanjoKbn"
        Me.gpbFormShisanhyoFukugokanjoKbn.Size = New System.Drawing.Size(304, 52)
        Me.gpbFormShisanhyoFukugokanjoKbn.TabIndex = 5
        Me.gpbFormShisanhyoFukugokanjoKbn.Text = "複合(諸口)勘定に発生がある場合"
        '
        'optFormShisanhyoFukugokanjoKbn0
        '
        Me.optFormShisanhyoFukugokanjoKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optFormShisanhyoFukugokanjoKbn0.Location = New System.Drawing.Point(232, 24)
        Me.optFormShisanhyoFukugokanjoKbn0.Name = "optFormShisanhyoFukugokanjoKbn0"
        Me.optFormShisanhyoFukugokanjoKbn0.Size = New System.Drawing.Size(66, 20)
        Me.optFormShisanhyoFukugokanjoKbn0.TabIndex = 3
        Me.optFormShisanhyoFukugokanjoKbn0.TabStop = True
        Me.optFormShisanhyoFukugokanjoKbn0.Text = "いいえ"
        '
        'optFormShisanhyoFukugokanjoKbn1
        '
        Me.optFormShisanhyoFukugokanjoKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optFormShisanhyoFukugokanjoKbn1.Location = New System.Drawing.Point(160, 24)
        Me.optFormShisanhyoFukugokanjoKbn1.Name = "optFormShisanhyoFukugokanjoKbn1"
        Me.optFormShisanhyoFukugokanjoKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optFormShisanhyoFukugokanjoKbn1.TabIndex = 2
        Me.optFormShisanhyoFukugokanjoKbn1.TabStop = True
        Me.optFormShisanhyoFukugokanjoKbn1.Text = "はい"
        '
        'uclFormShisanhyoFukugokanjoKbn
        '
        Me.uclFormShisanhyoFukugokanjoKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclFormShisanhyoFukugokanjoKbn.Name = "uclFormShisanhyoFukugokanjoKbn"
        Me.uclFormShisanhyoFukugokanjoKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclFormShisanhyoFukugokanjoKbn.TabIndex = 1
        Me.uclFormShisanhyoFukugokanjoKbn.TabStop = False
        Me.uclFormShisanhyoFukugokanjoKbn.Text = "科目明細を出力する"
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.gpbFormShisanhyoShutsuryokuKbn)
        Me.pnlForm.Controls.Add(Me.gpbFormShisanhyoFukugokanjoKbn)
        Me.pnlForm.Location = New System.Drawing.Point(398, 32)
        Me.pnlForm.Name = "pnlForm"
        Me.pnlForm.Size = New System.Drawing.Size(440, 468)
        Me.pnlForm.TabIndex = 12
        Me.pnlForm.Visible = False
        '
        'gpbFormShisanhyoShutsuryokuKbn
        '
        Me.gpbFormShisanhyoShutsuryokuKbn.Controls.Add(Me.pnlFormShisanhyoRedKouseihiKbn)
        Me.gpbFormShisanhyoShutsuryokuKbn.Controls.Add(Me.JalnorexPanel2)
        Me.gpbFormShisanhyoShutsuryokuKbn.Controls.Add(Me.pnlFormKomonsakiNumberOutputKbn)
        Me.gpbFormShisanhyoShutsuryokuKbn.Controls.Add(Me.uclFormJimushoNameOutputKbn)
        Me.gpbFormShisanhyoShutsuryokuKbn.Controls.Add(Me.uclFormKomonsakiNumberOutputKbn)
        Me.gpbFormShisanhyoShutsuryokuKbn.Controls.Add(Me.uclFormShisanhyoRedKouseihiKbn)
        Me.gpbFormShisanhyoShutsuryokuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbFormShisanhyoShutsuryokuKbn.HeaderAppearance = Appearance4
        Me.gpbFormShisanhyoShutsuryokuKbn.Location = New System.Drawing.Point(0, 0)
        Me.gpbFormShisanhyoShutsuryokuKbn.Name = "gpbFormShisanhyoShutsuryokuKbn"
        Me.gpbFormShisanhyoShutsuryokuKbn.Size = New System.Drawing.Size(440, 100)
        Me.gpbFormShisanhyoShutsuryokuKbn.TabIndex = 4
        Me.gpbFormShisanhyoShutsuryokuKbn.Text = "出力選択"
        '
        'pnlFormShisanhyoRedKouseihiKbn
        '
        Me.pnlFormShisanhyoRedKouseihiKbn.Controls.Add(Me.optFormShisanhyoRedKouseihiKbn1)
        Me.pnlFormShisanhyoRedKouseihiKbn.Controls.Add(Me.optFormShisanhyoRedKouseihiKbn0)
        Me.pnlFormShisanhyoRedKouseihiKbn.Location = New System.Drawing.Point(152, 71)
        Me.pnlFormShisanhyoRedKouseihiKbn.Name = "pnlFormShisanhyoRedKouseihiKbn"
        Me.pnlFormShisanhyoRedKouseihiKbn.Size = New System.Drawing.Size(200, 20)
        Me.pnlFormShisanhyoRedKouseihiKbn.TabIndex = 16
        '
        'optFormShisanhyoRedKouseihiKbn1
        '
        Me.optFormShisanhyoRedKouseihiKbn1.Location = New System.Drawing.Point(105, 0)
        Me.optFormShisanhyoRedKouseihiKbn1.Name = "optFormShisanhyoRedKouseihiKbn1"
        Me.optFormShisanhyoRedKouseihiKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optFormShisanhyoRedKouseihiKbn1.TabIndex = 1
        Me.optFormShisanhyoRedKouseihiKbn1.TabStop = True
        Me.optFormShisanhyoRedKouseihiKbn1.Text = "出力する"
        '
        'optFormShisanhyoRedKouseihiKbn0
        '
        Me.optFormShisanhyoRedKouseihiKbn0.Location = New System.Drawing.Point(8, 0)
        Me.optFormShisanhyoRedKouseihiKbn0.Name = "optFormShisanhyoRedKouseihiKbn0"
        Me.optFormShisanhyoRedKouseihiKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optFormShisanhyoRedKouseihiKbn0.TabIndex = 2
        Me.optFormShisanhyoRedKouseihiKbn0.TabStop = True
        Me.optFormShisanhyoRedKouseihiKbn0.Text = "出力しない"
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Controls.Add(Me.optFormJimushoNameOutputKbn1)
        Me.JalnorexPanel2.Controls.Add(Me.optFormJimushoNameOutputKbn0)
        Me.JalnorexPanel2.Location = New System.Drawing.Point(152, 47)
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        Me.JalnorexPanel2.Size = New System.Drawing.Size(200, 20)
        Me.JalnorexPanel2.TabIndex = 15
        '
        'optFormJimushoNameOutputKbn1
        '
        Me.optFormJimushoNameOutputKbn1.Location = New System.Drawing.Point(105, 0)
        Me.optFormJimushoNameOutputKbn1.Name = "optFormJimushoNameOutputKbn1"
        Me.optFormJimushoNameOutputKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optFormJimushoNameOutputKbn1.TabIndex = 6
        Me.optFormJimushoNameOutputKbn1.TabStop = True
        Me.optFormJimushoNameOutputKbn1.Text = "出力する"
        '
        'optFormJimushoNameOutputKbn0
        '
        Me.optFormJimushoNameOutputKbn0.Location = New System.Drawing.Point(8, 0)
        Me.optFormJimushoNameOutputKbn0.Name = "optFormJimushoNameOutputKbn0"
        Me.optFormJimushoNameOutputKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optFormJimushoNameOutputKbn0.TabIndex = 5
        Me.optFormJimushoNameOutputKbn0.TabStop = True
        Me.optFormJimushoNameOutputKbn0.Text = "出力しない"
        '
        'pnlFormKomonsakiNumberOutputKbn
        '
        Me.pnlFormKomonsakiNumberOutputKbn.Controls.Add(Me.optFormKomonsakiNumberOutputKbn1)
        Me.pnlFormKomonsakiNumberOutputKbn.Controls.Add(Me.optFormKomonsakiNumberOutputKbn0)
        Me.pnlFormKomonsakiNumberOutputKbn.Location = New System.Drawing.Point(152, 23)
        Me.pnlFormKomonsakiNumberOutputKbn.Name = "pnlFormKomonsakiNumberOutputKbn"
        Me.pnlFormKomonsakiNumberOutputKbn.Size = New System.Drawing.Size(200, 20)
        Me.pnlFormKomonsakiNumberOutputKbn.TabIndex = 14
        '
        'optFormKomonsakiNumberOutputKbn1
        '
        Me.optFormKomonsakiNumberOutputKbn1.Location = New System.Drawing.Point(105, 0)
        Me.optFormKomonsakiNumberOutputKbn1.Name = "optFormKomonsakiNumberOutputKbn1"
        Me.optFormKomonsakiNumberOutputKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optFormKomonsakiNumberOutputKbn1.TabIndex = 3
        Me.optFormKomonsakiNumberOutputKbn1.TabStop = True
        Me.optFormKomonsakiNumberOutputKbn1.Text = "出力する"
        '
        'optFormKomonsakiNumberOutputKbn0
        '
        Me.optFormKomonsakiNumberOutputKbn0.Location = New System.Drawing.Point(8, 0)
        Me.optFormKomonsakiNumberOutputKbn0.Name = "optFormKomonsakiNumberOutputKbn0"
        Me.optFormKomonsakiNumberOutputKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optFormKomonsakiNumberOutputKbn0.TabIndex = 2
        Me.optFormKomonsakiNumberOutputKbn0.TabStop = True
        Me.optFormKomonsakiNumberOutputKbn0.Text = "出力しない"
        '
        'uclFormJimushoNameOutputKbn
        '
        Me.uclFormJimushoNameOutputKbn.Location = New System.Drawing.Point(16, 48)
        Me.uclFormJimushoNameOutputKbn.Name = "uclFormJimushoNameOutputKbn"
        Me.uclFormJimushoNameOutputKbn.Size = New System.Drawing.Size(136, 16)
        Me.uclFormJimushoNameOutputKbn.TabIndex = 4
        Me.uclFormJimushoNameOutputKbn.TabStop = False
        Me.uclFormJimushoNameOutputKbn.Text = "会計事務所名"
        '
        'uclFormKomonsakiNumberOutputKbn
        '
        Me.uclFormKomonsakiNumberOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclFormKomonsakiNumberOutputKbn.Name = "uclFormKomonsakiNumberOutputKbn"
        Me.uclFormKomonsakiNumberOutputKbn.Size = New System.Drawing.Size(136, 16)
        Me.uclFormKomonsakiNumberOutputKbn.TabIndex = 1
        Me.uclFormKomonsakiNumberOutputKbn.TabStop = False
        Me.uclFormKomonsakiNumberOutputKbn.Text = "顧問先№"
        '
        'uclFormShisanhyoRedKouseihiKbn
        '
        Me.uclFormShisanhyoRedKouseihiKbn.Location = New System.Drawing.Point(16, 72)
        Me.uclFormShisanhyoRedKouseihiKbn.Name = "uclFormShisanhyoRedKouseihiKbn"
        Me.uclFormShisanhyoRedKouseihiKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclFormShisanhyoRedKouseihiKbn.TabIndex = 13
        Me.uclFormShisanhyoRedKouseihiKbn.TabStop = False
        Me.uclFormShisanhyoRedKouseihiKbn.Text = "赤字の構成比"
        '
        'pnlHakushiA4
        '
        Me.pnlHakushiA4.Controls.Add(Me.gpbHakushiA4ShisanhyoHojoMeisaiKbn)
        Me.pnlHakushiA4.Controls.Add(Me.gpbHakushiA4ShisanhyoFukugokanjoKbn)
        Me.pnlHakushiA4.Controls.Add(Me.gpbHakushiA4ShisanhyoShutsuryokuKbn)
        Me.pnlHakushiA4.Location = New System.Drawing.Point(398, 32)
        Me.pnlHakushiA4.Name = "pnlHakushiA4"
        Me.pnlHakushiA4.Size = New System.Drawing.Size(440, 468)
        Me.pnlHakushiA4.TabIndex = 13
        Me.pnlHakushiA4.Visible = False
        '
        'gpbHakushiA4ShisanhyoHojoMeisaiKbn
        '
        Me.gpbHakushiA4ShisanhyoHojoMeisaiKbn.Controls.Add(Me.pnlHakushiA4ShisanhyoZandakaNashiHojoKbn)
        Me.gpbHakushiA4ShisanhyoHojoMeisaiKbn.Controls.Add(Me.pnlHakushiA4ShisanhyoHojoMeisaiKbn)
        Me.gpbHakushiA4ShisanhyoHojoMeisaiKbn.Controls.Add(Me.uclHakushiA4ShisanhyoZandakaNashiHojoKbn)
        Me.gpbHakushiA4ShisanhyoHojoMeisaiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance49.ForeColor = System.Drawing.Color.Blue
        Me.gpbHakushiA4ShisanhyoHojoMeisaiKbn.HeaderAppearance = Appearance49
        Me.gpbHakushiA4ShisanhyoHojoMeisaiKbn.Location = New System.Drawing.Point(0, 216)
        Me.gpbHakushiA4ShisanhyoHojoMeisaiKbn.Name = "gpbHakushiA4ShisanhyoHojoMeisaiKbn"
        Me.gpbHakushiA4ShisanhyoHojoMeisaiKbn.Size = New System.Drawing.Size(440, 72)
        Me.gpbHakushiA4ShisanhyoHojoMeisaiKbn.TabIndex = 3
        Me.gpbHakushiA4ShisanhyoHojoMeisaiKbn.Text = "補助明細"
        '
        'pnlHakushiA4ShisanhyoZandakaNashiHojoKbn
        '
        Me.pnlHakushiA4ShisanhyoZandakaNashiHojoKbn.Controls.Add(Me.optHakushiA4ShisanhyoZandakaNashiHojoKbn1)
        Me.pnlHakushiA4ShisanhyoZandakaNashiHojoKbn.Controls.Add(Me.optHakushiA4ShisanhyoZandakaNashiHojoKbn0)
        Me.pnlHakushiA4ShisanhyoZandakaNashiHojoKbn.Location = New System.Drawing.Point(272, 48)
        Me.pnlHakushiA4ShisanhyoZandakaNashiHojoKbn.Name = "pnlHakushiA4ShisanhyoZandakaNashiHojoKbn"
        Me.pnlHakushiA4ShisanhyoZandakaNashiHojoKbn.Size = New System.Drawing.Size(136, 20)
        Me.pnlHakushiA4ShisanhyoZandakaNashiHojoKbn.TabIndex = 3
        '
        'optHakushiA4ShisanhyoZandakaNashiHojoKbn1
        '
        Me.optHakushiA4ShisanhyoZandakaNashiHojoKbn1.Location = New System.Drawing.Point(0, 0)
        Me.optHakushiA4ShisanhyoZandakaNashiHojoKbn1.Name = "optHakushiA4ShisanhyoZandakaNashiHojoKbn1"
        Me.optHakushiA4ShisanhyoZandakaNashiHojoKbn1.Size = New System.Drawing.Size(62, 20)
        Me.optHakushiA4ShisanhyoZandakaNashiHojoKbn1.TabIndex = 1
        Me.optHakushiA4ShisanhyoZandakaNashiHojoKbn1.TabStop = True
        Me.optHakushiA4ShisanhyoZandakaNashiHojoKbn1.Text = "はい"
        '
        'optHakushiA4ShisanhyoZandakaNashiHojoKbn0
        '
        Me.optHakushiA4ShisanhyoZandakaNashiHojoKbn0.Location = New System.Drawing.Point(70, 0)
        Me.optHakushiA4ShisanhyoZandakaNashiHojoKbn0.Name = "optHakushiA4ShisanhyoZandakaNashiHojoKbn0"
        Me.optHakushiA4ShisanhyoZandakaNashiHojoKbn0.Size = New System.Drawing.Size(66, 20)
        Me.optHakushiA4ShisanhyoZandakaNashiHojoKbn0.TabIndex = 2
        Me.optHakushiA4ShisanhyoZandakaNashiHojoKbn0.TabStop = True
        Me.optHakushiA4ShisanhyoZandakaNashiHojoKbn0.Text = "いいえ"
        '
        'pnlHakushiA4ShisanhyoHojoMeisaiKbn
        '
        Me.pnlHakushiA4ShisanhyoHojoMeisaiKbn.Controls.Add(Me.optHakushiA4ShisanhyoHojoMeisaiKbn0)
        Me.pnlHakushiA4ShisanhyoHojoMeisaiKbn.Controls.Add(Me.optHakushiA4ShisanhyoHojoMeisaiKbn1)
        Me.pnlHakushiA4ShisanhyoHojoMeisaiKbn.Location = New System.Drawing.Point(16, 24)
        Me.pnlHakushiA4ShisanhyoHojoMeisaiKbn.Name = "pnlHakushiA4ShisanhyoHojoMeisaiKbn"
        Me.pnlHakushiA4ShisanhyoHojoMeisaiKbn.Size = New System.Drawing.Size(192, 20)
        Me.pnlHakushiA4ShisanhyoHojoMeisaiKbn.TabIndex = 1
        '
        'optHakushiA4ShisanhyoHojoMeisaiKbn0
        '
        Me.optHakushiA4ShisanhyoHojoMeisaiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optHakushiA4ShisanhyoHojoMeisaiKbn0.Name = "optHakushiA4ShisanhyoHojoMeisaiKbn0"
        Me.optHakushiA4ShisanhyoHojoMeisaiKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optHakushiA4ShisanhyoHojoMeisaiKbn0.TabIndex = 1
        Me.optHakushiA4ShisanhyoHojoMeisaiKbn0.TabStop = True
        Me.optHakushiA4ShisanhyoHojoMeisaiKbn0.Text = "出力しない"
        '
        'optHakushiA4ShisanhyoHojoMeisaiKbn1
        '
        Me.optHakushiA4ShisanhyoHojoMeisaiKbn1.Location = New System.Drawing.Point(104, 0)
        Me.optHakushiA4ShisanhyoHojoMeisaiKbn1.Name = "optHakushiA4ShisanhyoHojoMeisaiKbn1"
        Me.optHakushiA4ShisanhyoHojoMeisaiKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optHakushiA4ShisanhyoHojoMeisaiKbn1.TabIndex = 2
        Me.optHakushiA4ShisanhyoHojoMeisaiKbn1.TabStop = True
        Me.optHakushiA4ShisanhyoHojoMeisaiKbn1.Text = "出力する"
        '
        'uclHakushiA4ShisanhyoZandakaNashiHojoKbn
        '
        Me.uclHakushiA4ShisanhyoZandakaNashiHojoKbn.Location = New System.Drawing.Point(56, 48)
        Me.uclHakushiA4ShisanhyoZandakaNashiHojoKbn.Name = "uclHakushiA4ShisanhyoZandakaNashiHojoKbn"
        Me.uclHakushiA4ShisanhyoZandakaNashiHojoKbn.Size = New System.Drawing.Size(208, 20)
        Me.uclHakushiA4ShisanhyoZandakaNashiHojoKbn.TabIndex = 2
        Me.uclHakushiA4ShisanhyoZandakaNashiHojoKbn.TabStop = False
        Me.uclHakushiA4ShisanhyoZandakaNashiHojoKbn.Text = "残高のない補助も出力する"
        '
        'gpbHakushiA4ShisanhyoFukugokanjoKbn
        '
        Me.gpbHakushiA4ShisanhyoFukugokanjoKbn.Controls.Add(Me.optHakushiA4ShisanhyoFukugokanjoKbn0)
        Me.gpbHakushiA4ShisanhyoFukugokanjoKbn.Controls.Add(Me.optHakushiA4ShisanhyoFukugokanjoKbn1)
        Me.gpbHakushiA4ShisanhyoFukugokanjoKbn.Controls.Add(Me.uclHakushiA4ShisanhyoFukugokanjoKbn)
        Me.gpbHakushiA4ShisanhyoFukugokanjoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance38.ForeColor = System.Drawing.Color.Blue
        Me.gpbHakushiA4ShisanhyoFukugokanjoKbn.HeaderAppearance = Appearance38
        Me.gpbHakushiA4ShisanhyoFukugokanjoKbn.Location = New System.Drawing.Point(0, 160)
        Me.gpbHakushiA4ShisanhyoFukugokanjoKbn.Name = "gpbHakushiA4ShisanhyoFukugokanjoKbn"
        Me.gpbHakushiA4ShisanhyoFukugokanjoKbn.Size = New System.Drawing.Size(304, 52)
        Me.gpbHakushiA4ShisanhyoFukugokanjoKbn.TabIndex = 2
        Me.gpbHakushiA4ShisanhyoFukugokanjoKbn.Text = "複合(諸口)勘定に発生がある場合"
        '
        'optHakushiA4ShisanhyoFukugokanjoKbn0
        '
        Me.optHakushiA4ShisanhyoFukugokanjoKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optHakushiA4ShisanhyoFukugokanjoKbn0.Location = New System.Drawing.Point(232, 24)
        Me.optHakushiA4ShisanhyoFukugokanjoKbn0.Name = "optHakushiA4ShisanhyoFukugokanjoKbn0"
        Me.optHakushiA4ShisanhyoFukugokanjoKbn0.Size = New System.Drawing.Size(66, 20)
        Me.optHakushiA4ShisanhyoFukugokanjoKbn0.TabIndex = 3
        Me.optHakushiA4ShisanhyoFukugokanjoKbn0.TabStop = True
        Me.optHakushiA4ShisanhyoFukugokanjoKbn0.Text = "いいえ"
        '
        'optHakushiA4ShisanhyoFukugokanjoKbn1
        '
        Me.optHakushiA4ShisanhyoFukugokanjoKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optHakushiA4ShisanhyoFukugokanjoKbn1.Location = New System.Drawing.Point(160, 24)
        Me.optHakushiA4ShisanhyoFukugokanjoKbn1.Name = "optHakushiA4ShisanhyoFukugokanjoKbn1"
        Me.optHakushiA4ShisanhyoFukugokanjoKbn1.Size = New System.Drawing.Size(62, 20)
        Me.optHakushiA4ShisanhyoFukugokanjoKbn1.TabIndex = 2
        Me.optHakushiA4ShisanhyoFukugokanjoKbn1.TabStop = True
        Me.optHakushiA4ShisanhyoFukugokanjoKbn1.Text = "はい"
        '
        'uclHakushiA4ShisanhyoFukugokanjoKbn
        '
        Me.uclHakushiA4ShisanhyoFukugokanjoKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclHakushiA4ShisanhyoFukugokanjoKbn.Name = "uclHakushiA4ShisanhyoFukugokanjoKbn"
        Me.uclHakushiA4ShisanhyoFukugokanjoKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclHakushiA4ShisanhyoFukugokanjoKbn.TabIndex = 1
        Me.uclHakushiA4ShisanhyoFukugokanjoKbn.TabStop = False
        Me.uclHakushiA4ShisanhyoFukugokanjoKbn.Text = "科目明細を出力する"
        '
        'gpbHakushiA4ShisanhyoShutsuryokuKbn
        '
        Me.gpbHakushiA4ShisanhyoShutsuryokuKbn.Controls.Add(Me.pnlHakushiA4KoseihiOutputKbn)
        Me.gpbHakushiA4ShisanhyoShutsuryokuKbn.Controls.Add(Me.pnlHakushiA4KamokuCodeOutputKbn)
        Me.gpbHakushiA4ShisanhyoShutsuryokuKbn.Controls.Add(Me.JalnorexPanel1)
        Me.gpbHakushiA4ShisanhyoShutsuryokuKbn.Controls.Add(Me.pnlHakushiA4KomonsakiNumberOutputKbn)
        Me.gpbHakushiA4ShisanhyoShutsuryokuKbn.Controls.Add(Me.uclHakushiA4KoseihiOutputKbn)
        Me.gpbHakushiA4ShisanhyoShutsuryokuKbn.Controls.Add(Me.uclHakushiA4KamokuCodeOutputKbn)
        Me.gpbHakushiA4ShisanhyoShutsuryokuKbn.Controls.Add(Me.uclHakushiA4JimushoNameOutputKbn)
        Me.gpbHakushiA4ShisanhyoShutsuryokuKbn.Controls.Add(Me.uclHakushiA4KomonsakiNumberOutputKbn)
        Me.gpbHakushiA4ShisanhyoShutsuryokuKbn.Controls.Add(Me.pnlHakushA4ShisanhyoRedKouseihiKbn)
        Me.gpbHakushiA4ShisanhyoShutsuryokuKbn.Controls.Add(Me.uclHakushiA4ShisanhyoRedKouseihiKbn)
        Me.gpbHakushiA4ShisanhyoShutsuryokuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance39.ForeColor = System.Drawing.Color.Blue
        Me.gpbHakushiA4ShisanhyoShutsuryokuKbn.HeaderAppearance = Appearance39
        Me.gpbHakushiA4ShisanhyoShutsuryokuKbn.Location = New System.Drawing.Point(0, 0)
        Me.gpbHakushiA4ShisanhyoShutsuryokuKbn.Name = "gpbHakushiA4ShisanhyoShutsuryokuKbn"
        Me.gpbHakushiA4ShisanhyoShutsuryokuKbn.Size = New System.Drawing.Size(440, 152)
        Me.gpbHakushiA4ShisanhyoShutsuryokuKbn.TabIndex = 1
        Me.gpbHakushiA4ShisanhyoShutsuryokuKbn.Text = "出力選択"
        '
        'pnlHakushiA4KoseihiOutputKbn
        '
        Me.pnlHakushiA4KoseihiOutputKbn.Controls.Add(Me.optHakushiA4KoseihiOutputKbn1)
        Me.pnlHakushiA4KoseihiOutputKbn.Controls.Add(Me.optHakushiA4KoseihiOutputKbn0)
        Me.pnlHakushiA4KoseihiOutputKbn.Location = New System.Drawing.Point(152, 95)
        Me.pnlHakushiA4KoseihiOutputKbn.Name = "pnlHakushiA4KoseihiOutputKbn"
        Me.pnlHakushiA4KoseihiOutputKbn.Size = New System.Drawing.Size(200, 20)
        Me.pnlHakushiA4KoseihiOutputKbn.TabIndex = 8
        '
        'optHakushiA4KoseihiOutputKbn1
        '
        Me.optHakushiA4KoseihiOutputKbn1.Location = New System.Drawing.Point(105, 0)
        Me.optHakushiA4KoseihiOutputKbn1.Name = "optHakushiA4KoseihiOutputKbn1"
        Me.optHakushiA4KoseihiOutputKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optHakushiA4KoseihiOutputKbn1.TabIndex = 2
        Me.optHakushiA4KoseihiOutputKbn1.TabStop = True
        Me.optHakushiA4KoseihiOutputKbn1.Text = "出力する"
        '
        'optHakushiA4KoseihiOutputKbn0
        '
        Me.optHakushiA4KoseihiOutputKbn0.Location = New System.Drawing.Point(8, 0)
        Me.optHakushiA4KoseihiOutputKbn0.Name = "optHakushiA4KoseihiOutputKbn0"
        Me.optHakushiA4KoseihiOutputKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optHakushiA4KoseihiOutputKbn0.TabIndex = 1
        Me.optHakushiA4KoseihiOutputKbn0.TabStop = True
        Me.optHakushiA4KoseihiOutputKbn0.Text = "出力しない"
        '
        'pnlHakushiA4KamokuCodeOutputKbn
        '
        Me.pnlHakushiA4KamokuCodeOutputKbn.Controls.Add(Me.optHakushiA4KamokuCodeOutputKbn1)
        Me.pnlHakushiA4KamokuCodeOutputKbn.Controls.Add(Me.optHakushiA4KamokuCodeOutputKbn0)
        Me.pnlHakushiA4KamokuCodeOutputKbn.Location = New System.Drawing.Point(152, 71)
        Me.pnlHakushiA4KamokuCodeOutputKbn.Name = "pnlHakushiA4KamokuCodeOutputKbn"
        Me.pnlHakushiA4KamokuCodeOutputKbn.Size = New System.Drawing.Size(200, 20)
        Me.pnlHakushiA4KamokuCodeOutputKbn.TabIndex = 6
        '
        'optHakushiA4KamokuCodeOutputKbn1
        '
        Me.optHakushiA4KamokuCodeOutputKbn1.Location = New System.Drawing.Point(105, 0)
        Me.optHakushiA4KamokuCodeOutputKbn1.Name = "optHakushiA4KamokuCodeOutputKbn1"
        Me.optHakushiA4KamokuCodeOutputKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optHakushiA4KamokuCodeOutputKbn1.TabIndex = 2
        Me.optHakushiA4KamokuCodeOutputKbn1.TabStop = True
        Me.optHakushiA4KamokuCodeOutputKbn1.Text = "出力する"
        '
        'optHakushiA4KamokuCodeOutputKbn0
        '
        Me.optHakushiA4KamokuCodeOutputKbn0.Location = New System.Drawing.Point(8, 0)
        Me.optHakushiA4KamokuCodeOutputKbn0.Name = "optHakushiA4KamokuCodeOutputKbn0"
        Me.optHakushiA4KamokuCodeOutputKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optHakushiA4KamokuCodeOutputKbn0.TabIndex = 1
        Me.optHakushiA4KamokuCodeOutputKbn0.TabStop = True
        Me.optHakushiA4KamokuCodeOutputKbn0.Text = "出力しない"
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Controls.Add(Me.optHakushiA4JimushoNameOutputKbn1)
        Me.JalnorexPanel1.Controls.Add(Me.optHakushiA4JimushoNameOutputKbn0)
        Me.JalnorexPanel1.Location = New System.Drawing.Point(152, 47)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.Size = New System.Drawing.Size(200, 20)
        Me.JalnorexPanel1.TabIndex = 4
        '
        'optHakushiA4JimushoNameOutputKbn1
        '
        Me.optHakushiA4JimushoNameOutputKbn1.Location = New System.Drawing.Point(105, 0)
        Me.optHakushiA4JimushoNameOutputKbn1.Name = "optHakushiA4JimushoNameOutputKbn1"
        Me.optHakushiA4JimushoNameOutputKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optHakushiA4JimushoNameOutputKbn1.TabIndex = 2
        Me.optHakushiA4JimushoNameOutputKbn1.TabStop = True
        Me.optHakushiA4JimushoNameOutputKbn1.Text = "出力する"
        '
        'optHakushiA4JimushoNameOutputKbn0
        '
        Me.optHakushiA4JimushoNameOutputKbn0.Location = New System.Drawing.Point(8, 0)
        Me.optHakushiA4JimushoNameOutputKbn0.Name = "optHakushiA4JimushoNameOutputKbn0"
        Me.optHakushiA4JimushoNameOutputKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optHakushiA4JimushoNameOutputKbn0.TabIndex = 1
        Me.optHakushiA4JimushoNameOutputKbn0.TabStop = True
        Me.optHakushiA4JimushoNameOutputKbn0.Text = "出力しない"
        '
        'pnlHakushiA4KomonsakiNumberOutputKbn
        '
        Me.pnlHakushiA4KomonsakiNumberOutputKbn.Controls.Add(Me.optHakushiA4KomonsakiNumberOutputKbn1)
        Me.pnlHakushiA4KomonsakiNumberOutputKbn.Controls.Add(Me.optHakushiA4KomonsakiNumberOutputKbn0)
        Me.pnlHakushiA4KomonsakiNumberOutputKbn.Location = New System.Drawing.Point(152, 23)
        Me.pnlHakushiA4KomonsakiNumberOutputKbn.Name = "pnlHakushiA4KomonsakiNumberOutputKbn"
        Me.pnlHakushiA4KomonsakiNumberOutputKbn.Size = New System.Drawing.Size(200, 20)
        Me.pnlHakushiA4KomonsakiNumberOutputKbn.TabIndex = 2
        '
        'optHakushiA4KomonsakiNumberOutputKbn1
        '
        Me.optHakushiA4KomonsakiNumberOutputKbn1.Location = New System.Drawing.Point(105, 0)
        Me.optHakushiA4KomonsakiNumberOutputKbn1.Name = "optHakushiA4KomonsakiNumberOutputKbn1"
        Me.optHakushiA4KomonsakiNumberOutputKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optHakushiA4KomonsakiNumberOutputKbn1.TabIndex = 2
        Me.optHakushiA4KomonsakiNumberOutputKbn1.TabStop = True
        Me.optHakushiA4KomonsakiNumberOutputKbn1.Text = "出力する"
        '
        'optHakushiA4KomonsakiNumberOutputKbn0
        '
        Me.optHakushiA4KomonsakiNumberOutputKbn0.Location = New System.Drawing.Point(8, 0)
        Me.optHakushiA4KomonsakiNumberOutputKbn0.Name = "optHakushiA4KomonsakiNumberOutputKbn0"
        Me.optHakushiA4KomonsakiNumberOutputKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optHakushiA4KomonsakiNumberOutputKbn0.TabIndex = 1
        Me.optHakushiA4KomonsakiNumberOutputKbn0.TabStop = True
        Me.optHakushiA4KomonsakiNumberOutputKbn0.Text = "出力しない"
        '
        'uclHakushiA4KoseihiOutputKbn
        '
        Me.uclHakushiA4KoseihiOutputKbn.Location = New System.Drawing.Point(16, 96)
        Me.uclHakushiA4KoseihiOutputKbn.Name = "uclHakushiA4KoseihiOutputKbn"
        Me.uclHakushiA4KoseihiOutputKbn.Size = New System.Drawing.Size(136, 16)
        Me.uclHakushiA4KoseihiOutputKbn.TabIndex = 7
        Me.uclHakushiA4KoseihiOutputKbn.TabStop = False
        Me.uclHakushiA4KoseihiOutputKbn.Text = "構成比"
        '
        'uclHakushiA4KamokuCodeOutputKbn
        '
        Me.uclHakushiA4KamokuCodeOutputKbn.Location = New System.Drawing.Point(16, 72)
        Me.uclHakushiA4KamokuCodeOutputKbn.Name = "uclHakushiA4KamokuCodeOutputKbn"
        Me.uclHakushiA4KamokuCodeOutputKbn.Size = New System.Drawing.Size(136, 16)
        Me.uclHakushiA4KamokuCodeOutputKbn.TabIndex = 5
        Me.uclHakushiA4KamokuCodeOutputKbn.TabStop = False
        Me.uclHakushiA4KamokuCodeOutputKbn.Text = "科目コード"
        '
        'uclHakushiA4JimushoNameOutputKbn
        '
        Me.uclHakushiA4JimushoNameOutputKbn.Location = New System.Drawing.Point(16, 48)
        Me.uclHakushiA4JimushoNameOutputKbn.Name = "uclHakushiA4JimushoNameOutputKbn"
        Me.uclHakushiA4JimushoNameOutputKbn.Size = New System.Drawing.Size(136, 16)
        Me.uclHakushiA4JimushoNameOutputKbn.TabIndex = 3
        Me.uclHakushiA4JimushoNameOutputKbn.TabStop = False
        Me.uclHakushiA4JimushoNameOutputKbn.Text = "会計事務所名"
        '
        'uclHakushiA4KomonsakiNumberOutputKbn
        '
        Me.uclHakushiA4KomonsakiNumberOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclHakushiA4KomonsakiNumberOutputKbn.Name = "uclHakushiA4KomonsakiNumberOutputKbn"
        Me.uclHakushiA4KomonsakiNumberOutputKbn.Size = New System.Drawing.Size(136, 16)
        Me.uclHakushiA4KomonsakiNumberOutputKbn.TabIndex = 1
        Me.uclHakushiA4KomonsakiNumberOutputKbn.TabStop = False
        Me.uclHakushiA4KomonsakiNumberOutputKbn.Text = "顧問先№"
        '
        'pnlHakushA4ShisanhyoRedKouseihiKbn
        '
        Me.pnlHakushA4ShisanhyoRedKouseihiKbn.Controls.Add(Me.optHakushiA4ShisanhyoRedKouseihiKbn1)
        Me.pnlHakushA4ShisanhyoRedKouseihiKbn.Controls.Add(Me.optHakushiA4ShisanhyoRedKouseihiKbn0)
        Me.pnlHakushA4ShisanhyoRedKouseihiKbn.Location = New System.Drawing.Point(152, 121)
        Me.pnlHakushA4ShisanhyoRedKouseihiKbn.Name = "pnlHakushA4ShisanhyoRedKouseihiKbn"
        Me.pnlHakushA4ShisanhyoRedKouseihiKbn.Size = New System.Drawing.Size(200, 20)
        Me.pnlHakushA4ShisanhyoRedKouseihiKbn.TabIndex = 10
        '
        'optHakushiA4ShisanhyoRedKouseihiKbn1
        '
        Me.optHakushiA4ShisanhyoRedKouseihiKbn1.Location = New System.Drawing.Point(105, 0)
        Me.optHakushiA4ShisanhyoRedKouseihiKbn1.Name = "optHakushiA4ShisanhyoRedKouseihiKbn1"
        Me.optHakushiA4ShisanhyoRedKouseihiKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optHakushiA4ShisanhyoRedKouseihiKbn1.TabIndex = 2
        Me.optHakushiA4ShisanhyoRedKouseihiKbn1.TabStop = True
        Me.optHakushiA4ShisanhyoRedKouseihiKbn1.Text = "出力する"
        '
        'optHakushiA4ShisanhyoRedKouseihiKbn0
        '
        Me.optHakushiA4ShisanhyoRedKouseihiKbn0.Location = New System.Drawing.Point(8, 0)
        Me.optHakushiA4ShisanhyoRedKouseihiKbn0.Name = "optHakushiA4ShisanhyoRedKouseihiKbn0"
        Me.optHakushiA4ShisanhyoRedKouseihiKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optHakushiA4ShisanhyoRedKouseihiKbn0.TabIndex = 1
        Me.optHakushiA4ShisanhyoRedKouseihiKbn0.TabStop = True
        Me.optHakushiA4ShisanhyoRedKouseihiKbn0.Text = "出力しない"
        '
        'uclHakushiA4ShisanhyoRedKouseihiKbn
        '
        Me.uclHakushiA4ShisanhyoRedKouseihiKbn.Location = New System.Drawing.Point(16, 120)
        Me.uclHakushiA4ShisanhyoRedKouseihiKbn.Name = "uclHakushiA4ShisanhyoRedKouseihiKbn"
        Me.uclHakushiA4ShisanhyoRedKouseihiKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclHakushiA4ShisanhyoRedKouseihiKbn.TabIndex = 9
        Me.uclHakushiA4ShisanhyoRedKouseihiKbn.TabStop = False
        Me.uclHakushiA4ShisanhyoRedKouseihiKbn.Text = "赤字の構成比"
        '
        'pnlEigyoForm
        '
        Me.pnlEigyoForm.Controls.Add(Me.gpbEigyoFormShisanhyoShutsuryokuKbn)
        Me.pnlEigyoForm.Controls.Add(Me.gpbEigyoFormShisanhyoFukugokanjoKbn)
        Me.pnlEigyoForm.Location = New System.Drawing.Point(398, 32)
        Me.pnlEigyoForm.Name = "pnlEigyoForm"
        Me.pnlEigyoForm.Size = New System.Drawing.Size(440, 468)
        Me.pnlEigyoForm.TabIndex = 14
        Me.pnlEigyoForm.Visible = False
        '
        'gpbEigyoFormShisanhyoShutsuryokuKbn
        '
        Me.gpbEigyoFormShisanhyoShutsuryokuKbn.Controls.Add(Me.optEigyoFormJimushoNameOutputKbn1)
        Me.gpbEigyoFormShisanhyoShutsuryokuKbn.Controls.Add(Me.uclEigyoFormJimushoNameOutputKbn)
        Me.gpbEigyoFormShisanhyoShutsuryokuKbn.Controls.Add(Me.optEigyoFormJimushoNameOutputKbn0)
        Me.gpbEigyoFormShisanhyoShutsuryokuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance42.ForeColor = System.Drawing.Color.Blue
        Me.gpbEigyoFormShisanhyoShutsuryokuKbn.HeaderAppearance = Appearance42
        Me.gpbEigyoFormShisanhyoShutsuryokuKbn.Location = New System.Drawing.Point(0, 0)
        Me.gpbEigyoFormShisanhyoShutsuryokuKbn.Name = "gpbEigyoFormShisanhyoShutsuryokuKbn"
        Me.gpbEigyoFormShisanhyoShutsuryokuKbn.Size = New System.Drawing.Size(440, 52)
        Me.gpbEigyoFormShisanhyoShutsuryokuKbn.TabIndex = 5
        Me.gpbEigyoFormShisanhyoShutsuryokuKbn.Text = "出力選択"
        '
        'optEigyoFormJimushoNameOutputKbn1
        '
        Me.optEigyoFormJimushoNameOutputKbn1.Location = New System.Drawing.Point(257, 24)
        Me.optEigyoFormJimushoNameOutputKbn1.Name = "optEigyoFormJimushoNameOutputKbn1"
        Me.optEigyoFormJimushoNameOutputKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optEigyoFormJimushoNameOutputKbn1.TabIndex = 6
        Me.optEigyoFormJimushoNameOutputKbn1.TabStop = True
        Me.optEigyoFormJimushoNameOutputKbn1.Text = "出力する"
        '
        'uclEigyoFormJimushoNameOutputKbn
        '
        Me.uclEigyoFormJimushoNameOutputKbn.Location = New System.Drawing.Point(16, 25)
        Me.uclEigyoFormJimushoNameOutputKbn.Name = "uclEigyoFormJimushoNameOutputKbn"
        Me.uclEigyoFormJimushoNameOutputKbn.Size = New System.Drawing.Size(136, 16)
        Me.uclEigyoFormJimushoNameOutputKbn.TabIndex = 4
        Me.uclEigyoFormJimushoNameOutputKbn.TabStop = False
        Me.uclEigyoFormJimushoNameOutputKbn.Text = "会計事務所名"
        '
        'optEigyoFormJimushoNameOutputKbn0
        '
        Me.optEigyoFormJimushoNameOutputKbn0.Location = New System.Drawing.Point(160, 24)
        Me.optEigyoFormJimushoNameOutputKbn0.Name = "optEigyoFormJimushoNameOutputKbn0"
        Me.optEigyoFormJimushoNameOutputKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optEigyoFormJimushoNameOutputKbn0.TabIndex = 5
        Me.optEigyoFormJimushoNameOutputKbn0.TabStop = True
        Me.optEigyoFormJimushoNameOutputKbn0.Text = "出力しない"
        '
        'gpbEigyoFormShisanhyoFukugokanjoKbn
        '
        Me.gpbEigyoFormShisanhyoFukugokanjoKbn.Controls.Add(Me.optEigyoFormShisanhyoFukugokanjoKbn0)
        Me.gpbEigyoFormShisanhyoFukugokanjoKbn.Controls.Add(Me.optEigyoFormShisanhyoFukugokanjoKbn1)
        Me.gpbEigyoFormShisanhyoFukugokanjoKbn.Controls.Add(Me.uclEigyoFormShisanhyoFukugokanjoKbn)
        Me.gpbEigyoFormShisanhyoFukugokanjoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance40.ForeColor = System.Drawing.Color.Blue
        Me.gpbEigyoFormShisanhyoFukugokanjoKbn.HeaderAppearance = Appearance40
        Me.gpbEigyoFormShisanhyoFukugokanjoKbn.Location = New System.Drawing.Point(0, 58)
        Me.gpbEigyoFormShisanhyoFukugokanjoKbn.Name = "gpbEigyoFormShisanhyoFukugokanjoKbn"
        Me.gpbEigyoFormShisanhyoFukugokanjoKbn.Size = New System.Drawing.Size(304, 52)
        Me.gpbEigyoFormShisanhyoFukugokanjoKbn.TabIndex = 1
        Me.gpbEigyoFormShisanhyoFukugokanjoKbn.Text = "複合(諸口)勘定に発生がある場合"
        '
        'optEigyoFormShisanhyoFukugokanjoKbn0
        '
        Me.optEigyoFormShisanhyoFukugokanjoKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optEigyoFormShisanhyoFukugokanjoKbn0.Location = New System.Drawing.Point(232, 24)
        Me.optEigyoFormShisanhyoFukugokanjoKbn0.Name = "optEigyoFormShisanhyoFukugokanjoKbn0"
        Me.optEigyoFormShisanhyoFukugokanjoKbn0.Size = New System.Drawing.Size(66, 20)
        Me.optEigyoFormShisanhyoFukugokanjoKbn0.TabIndex = 3
        Me.optEigyoFormShisanhyoFukugokanjoKbn0.TabStop = True
        Me.optEigyoFormShisanhyoFukugokanjoKbn0.Text = "いいえ"
        '
        'optEigyoFormShisanhyoFukugokanjoKbn1
        '
        Me.optEigyoFormShisanhyoFukugokanjoKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optEigyoFormShisanhyoFukugokanjoKbn1.Location = New System.Drawing.Point(160, 24)
        Me.optEigyoFormShisanhyoFukugokanjoKbn1.Name = "optEigyoFormShisanhyoFukugokanjoKbn1"
        Me.optEigyoFormShisanhyoFukugokanjoKbn1.Size = New System.Drawing.Size(62, 20)
        Me.optEigyoFormShisanhyoFukugokanjoKbn1.TabIndex = 2
        Me.optEigyoFormShisanhyoFukugokanjoKbn1.TabStop = True
        Me.optEigyoFormShisanhyoFukugokanjoKbn1.Text = "はい"
        '
        'uclEigyoFormShisanhyoFukugokanjoKbn
        '
        Me.uclEigyoFormShisanhyoFukugokanjoKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclEigyoFormShisanhyoFukugokanjoKbn.Name = "uclEigyoFormShisanhyoFukugokanjoKbn"
        Me.uclEigyoFormShisanhyoFukugokanjoKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclEigyoFormShisanhyoFukugokanjoKbn.TabIndex = 1
        Me.uclEigyoFormShisanhyoFukugokanjoKbn.TabStop = False
        Me.uclEigyoFormShisanhyoFukugokanjoKbn.Text = "科目明細を出力する"
        '
        'gpbShiwakeDenpyoFusenCheckKbn
        '
        Me.gpbShiwakeDenpyoFusenCheckKbn.Controls.Add(Me.uclNarrowFusen)
        Me.gpbShiwakeDenpyoFusenCheckKbn.Controls.Add(Me.uclIroShiteiKbn)
        Me.gpbShiwakeDenpyoFusenCheckKbn.Controls.Add(Me.optShiwakeDenpyoFusenCheckKbn1)
        Me.gpbShiwakeDenpyoFusenCheckKbn.Controls.Add(Me.optShiwakeDenpyoFusenCheckKbn0)
        Me.gpbShiwakeDenpyoFusenCheckKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance29.ForeColor = System.Drawing.Color.Blue
        Me.gpbShiwakeDenpyoFusenCheckKbn.HeaderAppearance = Appearance29
        Me.gpbShiwakeDenpyoFusenCheckKbn.Location = New System.Drawing.Point(24, 397)
        Me.gpbShiwakeDenpyoFusenCheckKbn.Name = "gpbShiwakeDenpyoFusenCheckKbn"
        Me.gpbShiwakeDenpyoFusenCheckKbn.Size = New System.Drawing.Size(360, 78)
        Me.gpbShiwakeDenpyoFusenCheckKbn.TabIndex = 10
        Me.gpbShiwakeDenpyoFusenCheckKbn.Text = "仕訳伝票の付箋紙チェック"
        '
        'uclNarrowFusen
        '
        Me.uclNarrowFusen.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.uclNarrowFusen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclNarrowFusen.InputText = ""
        Me.uclNarrowFusen.Location = New System.Drawing.Point(96, 48)
        Me.uclNarrowFusen.Name = "uclNarrowFusen"
        Me.uclNarrowFusen.Size = New System.Drawing.Size(256, 24)
        Me.uclNarrowFusen.TabIndex = 4
        '
        'uclIroShiteiKbn
        '
        Me.uclIroShiteiKbn.Location = New System.Drawing.Point(26, 48)
        Me.uclIroShiteiKbn.Name = "uclIroShiteiKbn"
        Me.uclIroShiteiKbn.Size = New System.Drawing.Size(64, 20)
        Me.uclIroShiteiKbn.TabIndex = 3
        Me.uclIroShiteiKbn.TabStop = False
        Me.uclIroShiteiKbn.Text = "色指定"
        '
        'optShiwakeDenpyoFusenCheckKbn1
        '
        Me.optShiwakeDenpyoFusenCheckKbn1.Location = New System.Drawing.Point(128, 24)
        Me.optShiwakeDenpyoFusenCheckKbn1.Name = "optShiwakeDenpyoFusenCheckKbn1"
        Me.optShiwakeDenpyoFusenCheckKbn1.Size = New System.Drawing.Size(120, 20)
        Me.optShiwakeDenpyoFusenCheckKbn1.TabIndex = 2
        Me.optShiwakeDenpyoFusenCheckKbn1.TabStop = True
        Me.optShiwakeDenpyoFusenCheckKbn1.Text = "チェックする"
        '
        'optShiwakeDenpyoFusenCheckKbn0
        '
        Me.optShiwakeDenpyoFusenCheckKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optShiwakeDenpyoFusenCheckKbn0.Name = "optShiwakeDenpyoFusenCheckKbn0"
        Me.optShiwakeDenpyoFusenCheckKbn0.Size = New System.Drawing.Size(128, 20)
        Me.optShiwakeDenpyoFusenCheckKbn0.TabIndex = 1
        Me.optShiwakeDenpyoFusenCheckKbn0.TabStop = True
        Me.optShiwakeDenpyoFusenCheckKbn0.Text = "チェックしない"
        '
        'frmZaiFw2ShisanhyoYoshikiSettei
        '
        Me.Controls.Add(Me.pnlEigyoForm)
        Me.Controls.Add(Me.pnlHakushiA4)
        Me.Controls.Add(Me.pnlForm)
        Me.Controls.Add(Me.pnlHakushi)
        Me.Controls.Add(Me.gpbShiwakeDenpyoFusenCheckKbn)
        Me.Controls.Add(Me.lblTypeStyle)
        Me.Controls.Add(Me.gpbShisanhyoSonekiKariKashiKbn)
        Me.Controls.Add(Me.gpbShisanhyoGensonSonshituKbn)
        Me.Controls.Add(Me.gpbShisanhyoPrintYoyakuTaniKbn)
        Me.Controls.Add(Me.gpbShisanhyoPrintYoyakuKessanSiwakeKbn)
        Me.Controls.Add(Me.gpbShisanhyoZandakaNashiKamokuKbn)
        Me.Controls.Add(Me.gpbShisanhyoPaperKbn)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2ShisanhyoYoshikiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbShisanhyoPaperKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbShisanhyoZandakaNashiKamokuKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbShisanhyoPrintYoyakuKessanSiwakeKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbShisanhyoPrintYoyakuTaniKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbShisanhyoGensonSonshituKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbShisanhyoSonekiKariKashiKbn, 0)
        Me.Controls.SetChildIndex(Me.lblTypeStyle, 0)
        Me.Controls.SetChildIndex(Me.gpbShiwakeDenpyoFusenCheckKbn, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlHakushi, 0)
        Me.Controls.SetChildIndex(Me.pnlForm, 0)
        Me.Controls.SetChildIndex(Me.pnlHakushiA4, 0)
        Me.Controls.SetChildIndex(Me.pnlEigyoForm, 0)
        CType(Me.gpbShisanhyoPaperKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShisanhyoPaperKbn.ResumeLayout(False)
        CType(Me.cboShisanhyoPaperKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbShisanhyoZandakaNashiKamokuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShisanhyoZandakaNashiKamokuKbn.ResumeLayout(False)
        CType(Me.gpbShisanhyoPrintYoyakuKessanSiwakeKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShisanhyoPrintYoyakuKessanSiwakeKbn.ResumeLayout(False)
        CType(Me.gpbShisanhyoPrintYoyakuTaniKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShisanhyoPrintYoyakuTaniKbn.ResumeLayout(False)
        CType(Me.gpbShisanhyoGensonSonshituKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShisanhyoGensonSonshituKbn.ResumeLayout(False)
        CType(Me.gpbShisanhyoSonekiKariKashiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShisanhyoSonekiKariKashiKbn.ResumeLayout(False)
        Me.pnlHakushi.ResumeLayout(False)
        CType(Me.gpbHakushiShisanhyoUchiwakeSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHakushiShisanhyoUchiwakeSettei.ResumeLayout(False)
        CType(Me.gpbHakushiShisanhyoGyokanKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHakushiShisanhyoGyokanKbn.ResumeLayout(False)
        CType(Me.gpbHakushiShisanhyoHojoMeisaiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHakushiShisanhyoHojoMeisaiKbn.ResumeLayout(False)
        Me.pnlHakushiShisanhyoZandakaNashiHojoKbn.ResumeLayout(False)
        Me.pnlHakushiShisanhyoHojoMeisaiKbn.ResumeLayout(False)
        CType(Me.gpbHakushiShisanhyoFukugokanjoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHakushiShisanhyoFukugokanjoKbn.ResumeLayout(False)
        CType(Me.gpbHakushiShisanhyoShutsuryokuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHakushiShisanhyoShutsuryokuKbn.ResumeLayout(False)
        Me.pnlHakushiKoseihiOutputKbn.ResumeLayout(False)
        Me.pnlHakushiKamokuCodeOutputKbn.ResumeLayout(False)
        Me.pnlHakushiJimushoNameOutputKbn.ResumeLayout(False)
        Me.pnlHakushiKomonsakiNumberOutputKbn.ResumeLayout(False)
        Me.pnlHakushiShisanhyoRedKouseihiKbn.ResumeLayout(False)
        CType(Me.gpbFormShisanhyoFukugokanjoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbFormShisanhyoFukugokanjoKbn.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        CType(Me.gpbFormShisanhyoShutsuryokuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbFormShisanhyoShutsuryokuKbn.ResumeLayout(False)
        Me.pnlFormShisanhyoRedKouseihiKbn.ResumeLayout(False)
        Me.JalnorexPanel2.ResumeLayout(False)
        Me.pnlFormKomonsakiNumberOutputKbn.ResumeLayout(False)
        Me.pnlHakushiA4.ResumeLayout(False)
        CType(Me.gpbHakushiA4ShisanhyoHojoMeisaiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHakushiA4ShisanhyoHojoMeisaiKbn.ResumeLayout(False)
        Me.pnlHakushiA4ShisanhyoZandakaNashiHojoKbn.ResumeLayout(False)
        Me.pnlHakushiA4ShisanhyoHojoMeisaiKbn.ResumeLayout(False)
        CType(Me.gpbHakushiA4ShisanhyoFukugokanjoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHakushiA4ShisanhyoFukugokanjoKbn.ResumeLayout(False)
        CType(Me.gpbHakushiA4ShisanhyoShutsuryokuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHakushiA4ShisanhyoShutsuryokuKbn.ResumeLayout(False)
        Me.pnlHakushiA4KoseihiOutputKbn.ResumeLayout(False)
        Me.pnlHakushiA4KamokuCodeOutputKbn.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlHakushiA4KomonsakiNumberOutputKbn.ResumeLayout(False)
        Me.pnlHakushA4ShisanhyoRedKouseihiKbn.ResumeLayout(False)
        Me.pnlEigyoForm.ResumeLayout(False)
        CType(Me.gpbEigyoFormShisanhyoShutsuryokuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbEigyoFormShisanhyoShutsuryokuKbn.ResumeLayout(False)
        CType(Me.gpbEigyoFormShisanhyoFukugokanjoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbEigyoFormShisanhyoFukugokanjoKbn.ResumeLayout(False)
        CType(Me.gpbShiwakeDenpyoFusenCheckKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiwakeDenpyoFusenCheckKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
