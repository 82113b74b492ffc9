Option Explicit On
Option Strict On

Partial Public Class frmZaiFw2SoKanjoMotochoYoshikiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFw2SoKanjoMotochoYoshikiSettei))
        Appearance32 = New Infragistics.Win.Appearance
        Appearance33 = New Infragistics.Win.Appearance
        Appearance34 = New Infragistics.Win.Appearance
        Appearance35 = New Infragistics.Win.Appearance
        Appearance36 = New Infragistics.Win.Appearance
        Appearance2 = New Infragistics.Win.Appearance
        Appearance3 = New Infragistics.Win.Appearance
        Appearance13 = New Infragistics.Win.Appearance
        Appearance14 = New Infragistics.Win.Appearance
        Appearance22 = New Infragistics.Win.Appearance
        Appearance37 = New Infragistics.Win.Appearance
        Appearance24 = New Infragistics.Win.Appearance
        Appearance15 = New Infragistics.Win.Appearance
        Appearance16 = New Infragistics.Win.Appearance
        Appearance23 = New Infragistics.Win.Appearance
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.gpbMotoPaperKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.cboMotoPaperKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.gpbMotoRuikeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optMotoRuikeiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMotoRuikeiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbMotoFukugoKanjoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optMotoFukugoKanjoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMotoFukugoKanjoKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbMotoFurikaeMeisaiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optMotoFurikaeMeisaiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMotoFurikaeMeisaiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbMotoTorihikiNashiKamokuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optMotoTorihikiNashiKamokuKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMotoTorihikiNashiKamokuKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbMotoTorihikiNashiHojoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optMotoTorihikiNashiHojoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMotoTorihikiNashiHojoKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbMotoFukusutsuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.pnlMotoPageRenbanKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optMotoPageRenbanKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMotoPageRenbanKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclMotoPageRenbanKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclMotoChangePageMonthlyKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlMotoChangePageMonthlyKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optMotoChangePageMonthlyKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMotoChangePageMonthlyKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbMotoKamokuIndexKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optMotoKamokuIndexKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMotoKamokuIndexKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbMotoDenpyoSetting = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.gpbMotoShohizeiKbnSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.pnlMotoShohizeiOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optMotoShohizeiOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMotoShohizeiOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclMotoShohizeiOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlMotoKazeiKbnOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optMotoKazeiKbnOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMotoKazeiKbnOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclMotoKazeiKbnOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlMotoKazeiKbnRyakuShikiOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optMotoKazeiKbnRyakuShikiOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMotoKazeiKbnRyakuShikiOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclMotoKazeiKbnRyakuShikiOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlMotoKazeiKbnFukazeiOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optMotoKazeiKbnFukazeiOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMotoKazeiKbnFukazeiOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclMotoKazeiKbnFukazeiOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlMotoDenpyoNumberKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclMotoDenpyoNumberKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optMotoDenpyoNumberKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMotoDenpyoNumberKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlMotoKamokuCodeKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optMotoKamokuCodeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMotoKamokuCodeKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclMotoKamokuCodeKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlMotoAiteHojoNameKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optMotoAiteHojoNameKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMotoAiteHojoNameKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclMotoAiteHojoNameKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlMotoBumonCodeKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optMotoBumonCodeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMotoBumonCodeKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclMotoBumonCodeKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.gpbMotoAiteShokuchiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.lblMotoAiteShokuchiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.btnSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.gpbMotoMiseiProjectMeisaiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optMotoMiseiProjectMeisaiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMotoMiseiProjectMeisaiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbFontSize = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.pnlFontSize = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optSmall = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMidium = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optAutoJudge = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optLarge = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbZeigakuGedanOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.lblZeigakuGedanBasicRear = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeigakuGedanBasicFront = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.lblZeigakuGedanBasicKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlZeigakuGedanOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optZeigakuGedanOutput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optZeigakuGedanOutput2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optZeigakuGedanOutput0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        CType(Me.gpbMotoPaperKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbMotoPaperKbn.SuspendLayout()
        CType(Me.cboMotoPaperKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbMotoRuikeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbMotoRuikeiKbn.SuspendLayout()
        CType(Me.gpbMotoFukugoKanjoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbMotoFukugoKanjoKbn.SuspendLayout()
        CType(Me.gpbMotoFurikaeMeisaiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbMotoFurikaeMeisaiKbn.SuspendLayout()
        CType(Me.gpbMotoTorihikiNashiKamokuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbMotoTorihikiNashiKamokuKbn.SuspendLayout()
        CType(Me.gpbMotoTorihikiNashiHojoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbMotoTorihikiNashiHojoKbn.SuspendLayout()
        CType(Me.gpbMotoFukusutsuki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbMotoFukusutsuki.SuspendLayout()
        Me.pnlMotoPageRenbanKbn.SuspendLayout()
        Me.pnlMotoChangePageMonthlyKbn.SuspendLayout()
        CType(Me.gpbMotoKamokuIndexKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbMotoKamokuIndexKbn.SuspendLayout()
        CType(Me.gpbMotoDenpyoSetting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbMotoDenpyoSetting.SuspendLayout()
        CType(Me.gpbMotoShohizeiKbnSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbMotoShohizeiKbnSettei.SuspendLayout()
        Me.pnlMotoShohizeiOutputKbn.SuspendLayout()
        Me.pnlMotoKazeiKbnOutputKbn.SuspendLayout()
        Me.pnlMotoKazeiKbnRyakuShikiOutputKbn.SuspendLayout()
        Me.pnlMotoKazeiKbnFukazeiOutputKbn.SuspendLayout()
        Me.pnlMotoDenpyoNumberKbn.SuspendLayout()
        Me.pnlMotoKamokuCodeKbn.SuspendLayout()
        Me.pnlMotoAiteHojoNameKbn.SuspendLayout()
        Me.pnlMotoBumonCodeKbn.SuspendLayout()
        CType(Me.gpbMotoAiteShokuchiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbMotoAiteShokuchiKbn.SuspendLayout()
        CType(Me.gpbMotoMiseiProjectMeisaiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbMotoMiseiProjectMeisaiKbn.SuspendLayout()
        CType(Me.gpbFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbFontSize.SuspendLayout()
        Me.pnlFontSize.SuspendLayout()
        CType(Me.gpbZeigakuGedanOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbZeigakuGedanOutput.SuspendLayout()
        Me.pnlZeigakuGedanOutput.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 12
        '
        'lblTitle
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(264, 20)
        Me.lblTitle.TabIndex = 60
        Me.lblTitle.Text = "元帳・補助簿・出納帳出力様式設定"
        '
        'gpbMotoPaperKbn
        '
        Me.gpbMotoPaperKbn.Controls.Add(Me.cboMotoPaperKbn)
        Me.gpbMotoPaperKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance31.ForeColor = System.Drawing.Color.Blue
        Me.gpbMotoPaperKbn.HeaderAppearance = Appearance31
        Me.gpbMotoPaperKbn.Location = New System.Drawing.Point(24, 28)
        Me.gpbMotoPaperKbn.Name = "gpbMotoPaperKbn"
        Me.gpbMotoPaperKbn.Size = New System.Drawing.Size(408, 52)
        Me.gpbMotoPaperKbn.TabIndex = 0
        Me.gpbMotoPaperKbn.Text = "用紙の種類"
        '
        'cboMotoPaperKbn
        '
        Me.cboMotoPaperKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Raised
        Me.cboMotoPaperKbn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cboMotoPaperKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMotoPaperKbn.DropDownWidth = 120
        Me.cboMotoPaperKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboMotoPaperKbn.Location = New System.Drawing.Point(16, 24)
        Me.cboMotoPaperKbn.Name = "cboMotoPaperKbn"
        Me.cboMotoPaperKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.KeyDown, GrapeCity.Win.Input.KeyActions.KeyUp})
        Me.cboMotoPaperKbn.Size = New System.Drawing.Size(136, 20)
        Me.cboMotoPaperKbn.TabIndex = 0
        Me.cboMotoPaperKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cboMotoPaperKbn.Value = ""
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideExclusionControlNames = CType(resources.GetObject("uclFixGuide.FixGuideExclusionControlNames"), System.Collections.Generic.List(Of String))
        Me.uclFixGuide.FixGuideFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 62
        Me.uclFixGuide.TabStop = False
        '
        'gpbMotoRuikeiKbn
        '
        Me.gpbMotoRuikeiKbn.Controls.Add(Me.optMotoRuikeiKbn1)
        Me.gpbMotoRuikeiKbn.Controls.Add(Me.optMotoRuikeiKbn0)
        Me.gpbMotoRuikeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance32.ForeColor = System.Drawing.Color.Blue
        Me.gpbMotoRuikeiKbn.HeaderAppearance = Appearance32
        Me.gpbMotoRuikeiKbn.Location = New System.Drawing.Point(24, 87)
        Me.gpbMotoRuikeiKbn.Name = "gpbMotoRuikeiKbn"
        Me.gpbMotoRuikeiKbn.Size = New System.Drawing.Size(408, 52)
        Me.gpbMotoRuikeiKbn.TabIndex = 1
        Me.gpbMotoRuikeiKbn.Text = "「累計」及び「前月より繰越」"
        '
        'optMotoRuikeiKbn1
        '
        Me.optMotoRuikeiKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optMotoRuikeiKbn1.Name = "optMotoRuikeiKbn1"
        Me.optMotoRuikeiKbn1.Size = New System.Drawing.Size(96, 20)
        Me.optMotoRuikeiKbn1.TabIndex = 1
        Me.optMotoRuikeiKbn1.Text = "出力しない"
        '
        'optMotoRuikeiKbn0
        '
        Me.optMotoRuikeiKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optMotoRuikeiKbn0.Name = "optMotoRuikeiKbn0"
        Me.optMotoRuikeiKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optMotoRuikeiKbn0.TabIndex = 0
        Me.optMotoRuikeiKbn0.Text = "出力する"
        '
        'gpbMotoFukugoKanjoKbn
        '
        Me.gpbMotoFukugoKanjoKbn.Controls.Add(Me.optMotoFukugoKanjoKbn1)
        Me.gpbMotoFukugoKanjoKbn.Controls.Add(Me.optMotoFukugoKanjoKbn0)
        Me.gpbMotoFukugoKanjoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance33.ForeColor = System.Drawing.Color.Blue
        Me.gpbMotoFukugoKanjoKbn.HeaderAppearance = Appearance33
        Me.gpbMotoFukugoKanjoKbn.Location = New System.Drawing.Point(24, 146)
        Me.gpbMotoFukugoKanjoKbn.Name = "gpbMotoFukugoKanjoKbn"
        Me.gpbMotoFukugoKanjoKbn.Size = New System.Drawing.Size(408, 52)
        Me.gpbMotoFukugoKanjoKbn.TabIndex = 2
        Me.gpbMotoFukugoKanjoKbn.Text = "複合（諸口）勘定"
        '
        'optMotoFukugoKanjoKbn1
        '
        Me.optMotoFukugoKanjoKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optMotoFukugoKanjoKbn1.Name = "optMotoFukugoKanjoKbn1"
        Me.optMotoFukugoKanjoKbn1.Size = New System.Drawing.Size(96, 20)
        Me.optMotoFukugoKanjoKbn1.TabIndex = 1
        Me.optMotoFukugoKanjoKbn1.Text = "出力しない"
        '
        'optMotoFukugoKanjoKbn0
        '
        Me.optMotoFukugoKanjoKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optMotoFukugoKanjoKbn0.Name = "optMotoFukugoKanjoKbn0"
        Me.optMotoFukugoKanjoKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optMotoFukugoKanjoKbn0.TabIndex = 0
        Me.optMotoFukugoKanjoKbn0.Text = "出力する"
        '
        'gpbMotoFurikaeMeisaiKbn
        '
        Me.gpbMotoFurikaeMeisaiKbn.Controls.Add(Me.optMotoFurikaeMeisaiKbn1)
        Me.gpbMotoFurikaeMeisaiKbn.Controls.Add(Me.optMotoFurikaeMeisaiKbn0)
        Me.gpbMotoFurikaeMeisaiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance34.ForeColor = System.Drawing.Color.Blue
        Me.gpbMotoFurikaeMeisaiKbn.HeaderAppearance = Appearance34
        Me.gpbMotoFurikaeMeisaiKbn.Location = New System.Drawing.Point(24, 205)
        Me.gpbMotoFurikaeMeisaiKbn.Name = "gpbMotoFurikaeMeisaiKbn"
        Me.gpbMotoFurikaeMeisaiKbn.Size = New System.Drawing.Size(408, 52)
        Me.gpbMotoFurikaeMeisaiKbn.TabIndex = 3
        Me.gpbMotoFurikaeMeisaiKbn.Text = "決算時の振替明細"
        '
        'optMotoFurikaeMeisaiKbn1
        '
        Me.optMotoFurikaeMeisaiKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optMotoFurikaeMeisaiKbn1.Name = "optMotoFurikaeMeisaiKbn1"
        Me.optMotoFurikaeMeisaiKbn1.Size = New System.Drawing.Size(96, 20)
        Me.optMotoFurikaeMeisaiKbn1.TabIndex = 1
        Me.optMotoFurikaeMeisaiKbn1.Text = "出力しない"
        '
        'optMotoFurikaeMeisaiKbn0
        '
        Me.optMotoFurikaeMeisaiKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optMotoFurikaeMeisaiKbn0.Name = "optMotoFurikaeMeisaiKbn0"
        Me.optMotoFurikaeMeisaiKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optMotoFurikaeMeisaiKbn0.TabIndex = 0
        Me.optMotoFurikaeMeisaiKbn0.Text = "出力する"
        '
        'gpbMotoTorihikiNashiKamokuKbn
        '
        Me.gpbMotoTorihikiNashiKamokuKbn.Controls.Add(Me.optMotoTorihikiNashiKamokuKbn1)
        Me.gpbMotoTorihikiNashiKamokuKbn.Controls.Add(Me.optMotoTorihikiNashiKamokuKbn0)
        Me.gpbMotoTorihikiNashiKamokuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance35.ForeColor = System.Drawing.Color.Blue
        Me.gpbMotoTorihikiNashiKamokuKbn.HeaderAppearance = Appearance35
        Me.gpbMotoTorihikiNashiKamokuKbn.Location = New System.Drawing.Point(24, 264)
        Me.gpbMotoTorihikiNashiKamokuKbn.Name = "gpbMotoTorihikiNashiKamokuKbn"
        Me.gpbMotoTorihikiNashiKamokuKbn.Size = New System.Drawing.Size(408, 52)
        Me.gpbMotoTorihikiNashiKamokuKbn.TabIndex = 4
        Me.gpbMotoTorihikiNashiKamokuKbn.Text = "残高のみで指定期間内に取引の発生しない科目"
        '
        'optMotoTorihikiNashiKamokuKbn1
        '
        Me.optMotoTorihikiNashiKamokuKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optMotoTorihikiNashiKamokuKbn1.Name = "optMotoTorihikiNashiKamokuKbn1"
        Me.optMotoTorihikiNashiKamokuKbn1.Size = New System.Drawing.Size(96, 20)
        Me.optMotoTorihikiNashiKamokuKbn1.TabIndex = 1
        Me.optMotoTorihikiNashiKamokuKbn1.Text = "出力しない"
        '
        'optMotoTorihikiNashiKamokuKbn0
        '
        Me.optMotoTorihikiNashiKamokuKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optMotoTorihikiNashiKamokuKbn0.Name = "optMotoTorihikiNashiKamokuKbn0"
        Me.optMotoTorihikiNashiKamokuKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optMotoTorihikiNashiKamokuKbn0.TabIndex = 0
        Me.optMotoTorihikiNashiKamokuKbn0.Text = "出力する"
        '
        'gpbMotoTorihikiNashiHojoKbn
        '
        Me.gpbMotoTorihikiNashiHojoKbn.Controls.Add(Me.optMotoTorihikiNashiHojoKbn1)
        Me.gpbMotoTorihikiNashiHojoKbn.Controls.Add(Me.optMotoTorihikiNashiHojoKbn0)
        Me.gpbMotoTorihikiNashiHojoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance36.ForeColor = System.Drawing.Color.Blue
        Me.gpbMotoTorihikiNashiHojoKbn.HeaderAppearance = Appearance36
        Me.gpbMotoTorihikiNashiHojoKbn.Location = New System.Drawing.Point(24, 323)
        Me.gpbMotoTorihikiNashiHojoKbn.Name = "gpbMotoTorihikiNashiHojoKbn"
        Me.gpbMotoTorihikiNashiHojoKbn.Size = New System.Drawing.Size(408, 52)
        Me.gpbMotoTorihikiNashiHojoKbn.TabIndex = 5
        Me.gpbMotoTorihikiNashiHojoKbn.Text = "期首補助残高が0で指定期間内に取引の発生しない補助科目"
        '
        'optMotoTorihikiNashiHojoKbn1
        '
        Me.optMotoTorihikiNashiHojoKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optMotoTorihikiNashiHojoKbn1.Name = "optMotoTorihikiNashiHojoKbn1"
        Me.optMotoTorihikiNashiHojoKbn1.Size = New System.Drawing.Size(96, 20)
        Me.optMotoTorihikiNashiHojoKbn1.TabIndex = 1
        Me.optMotoTorihikiNashiHojoKbn1.Text = "出力しない"
        '
        'optMotoTorihikiNashiHojoKbn0
        '
        Me.optMotoTorihikiNashiHojoKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optMotoTorihikiNashiHojoKbn0.Name = "optMotoTorihikiNashiHojoKbn0"
        Me.optMotoTorihikiNashiHojoKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optMotoTorihikiNashiHojoKbn0.TabIndex = 0
        Me.optMotoTorihikiNashiHojoKbn0.Text = "出力する"
        '
        'gpbMotoFukusutsuki
        '
        Me.gpbMotoFukusutsuki.Controls.Add(Me.pnlMotoPageRenbanKbn)
        Me.gpbMotoFukusutsuki.Controls.Add(Me.uclMotoPageRenbanKbn)
        Me.gpbMotoFukusutsuki.Controls.Add(Me.uclMotoChangePageMonthlyKbn)
        Me.gpbMotoFukusutsuki.Controls.Add(Me.pnlMotoChangePageMonthlyKbn)
        Me.gpbMotoFukusutsuki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbMotoFukusutsuki.HeaderAppearance = Appearance2
        Me.gpbMotoFukusutsuki.Location = New System.Drawing.Point(24, 382)
        Me.gpbMotoFukusutsuki.Name = "gpbMotoFukusutsuki"
        Me.gpbMotoFukusutsuki.Size = New System.Drawing.Size(408, 76)
        Me.gpbMotoFukusutsuki.TabIndex = 6
        Me.gpbMotoFukusutsuki.Text = "複数月の場合"
        '
        'pnlMotoPageRenbanKbn
        '
        Me.pnlMotoPageRenbanKbn.Controls.Add(Me.optMotoPageRenbanKbn1)
        Me.pnlMotoPageRenbanKbn.Controls.Add(Me.optMotoPageRenbanKbn0)
        Me.pnlMotoPageRenbanKbn.Location = New System.Drawing.Point(152, 48)
        Me.pnlMotoPageRenbanKbn.Name = "pnlMotoPageRenbanKbn"
        Me.pnlMotoPageRenbanKbn.Size = New System.Drawing.Size(192, 20)
        Me.pnlMotoPageRenbanKbn.TabIndex = 1
        '
        'optMotoPageRenbanKbn1
        '
        Me.optMotoPageRenbanKbn1.Location = New System.Drawing.Point(104, 0)
        Me.optMotoPageRenbanKbn1.Name = "optMotoPageRenbanKbn1"
        Me.optMotoPageRenbanKbn1.Size = New System.Drawing.Size(64, 20)
        Me.optMotoPageRenbanKbn1.TabIndex = 1
        Me.optMotoPageRenbanKbn1.Text = "月ごと"
        '
        'optMotoPageRenbanKbn0
        '
        Me.optMotoPageRenbanKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optMotoPageRenbanKbn0.Name = "optMotoPageRenbanKbn0"
        Me.optMotoPageRenbanKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optMotoPageRenbanKbn0.TabIndex = 0
        Me.optMotoPageRenbanKbn0.Text = "科目ごと"
        '
        'uclMotoPageRenbanKbn
        '
        Me.uclMotoPageRenbanKbn.Location = New System.Drawing.Point(16, 48)
        Me.uclMotoPageRenbanKbn.Name = "uclMotoPageRenbanKbn"
        Me.uclMotoPageRenbanKbn.Size = New System.Drawing.Size(128, 20)
        Me.uclMotoPageRenbanKbn.TabIndex = 4
        Me.uclMotoPageRenbanKbn.TabStop = False
        Me.uclMotoPageRenbanKbn.Text = "ページの連番"
        '
        'uclMotoChangePageMonthlyKbn
        '
        Me.uclMotoChangePageMonthlyKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclMotoChangePageMonthlyKbn.Name = "uclMotoChangePageMonthlyKbn"
        Me.uclMotoChangePageMonthlyKbn.Size = New System.Drawing.Size(128, 20)
        Me.uclMotoChangePageMonthlyKbn.TabIndex = 3
        Me.uclMotoChangePageMonthlyKbn.TabStop = False
        Me.uclMotoChangePageMonthlyKbn.Text = "月ごとに改頁する"
        '
        'pnlMotoChangePageMonthlyKbn
        '
        Me.pnlMotoChangePageMonthlyKbn.Controls.Add(Me.optMotoChangePageMonthlyKbn1)
        Me.pnlMotoChangePageMonthlyKbn.Controls.Add(Me.optMotoChangePageMonthlyKbn0)
        Me.pnlMotoChangePageMonthlyKbn.Location = New System.Drawing.Point(152, 24)
        Me.pnlMotoChangePageMonthlyKbn.Name = "pnlMotoChangePageMonthlyKbn"
        Me.pnlMotoChangePageMonthlyKbn.Size = New System.Drawing.Size(192, 20)
        Me.pnlMotoChangePageMonthlyKbn.TabIndex = 0
        '
        'optMotoChangePageMonthlyKbn1
        '
        Me.optMotoChangePageMonthlyKbn1.Location = New System.Drawing.Point(104, 0)
        Me.optMotoChangePageMonthlyKbn1.Name = "optMotoChangePageMonthlyKbn1"
        Me.optMotoChangePageMonthlyKbn1.Size = New System.Drawing.Size(64, 20)
        Me.optMotoChangePageMonthlyKbn1.TabIndex = 1
        Me.optMotoChangePageMonthlyKbn1.Text = "いいえ"
        '
        'optMotoChangePageMonthlyKbn0
        '
        Me.optMotoChangePageMonthlyKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optMotoChangePageMonthlyKbn0.Name = "optMotoChangePageMonthlyKbn0"
        Me.optMotoChangePageMonthlyKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optMotoChangePageMonthlyKbn0.TabIndex = 0
        Me.optMotoChangePageMonthlyKbn0.Text = "はい"
        '
        'gpbMotoKamokuIndexKbn
        '
        Me.gpbMotoKamokuIndexKbn.Controls.Add(Me.optMotoKamokuIndexKbn0)
        Me.gpbMotoKamokuIndexKbn.Controls.Add(Me.optMotoKamokuIndexKbn1)
        Me.gpbMotoKamokuIndexKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbMotoKamokuIndexKbn.HeaderAppearance = Appearance3
        Me.gpbMotoKamokuIndexKbn.Location = New System.Drawing.Point(440, 369)
        Me.gpbMotoKamokuIndexKbn.Name = "gpbMotoKamokuIndexKbn"
        Me.gpbMotoKamokuIndexKbn.Size = New System.Drawing.Size(400, 48)
        Me.gpbMotoKamokuIndexKbn.TabIndex = 9
        Me.gpbMotoKamokuIndexKbn.Text = "科目インデックスの目印"
        '
        'optMotoKamokuIndexKbn0
        '
        Me.optMotoKamokuIndexKbn0.Location = New System.Drawing.Point(16, 21)
        Me.optMotoKamokuIndexKbn0.Name = "optMotoKamokuIndexKbn0"
        Me.optMotoKamokuIndexKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optMotoKamokuIndexKbn0.TabIndex = 0
        Me.optMotoKamokuIndexKbn0.Text = "出力する"
        '
        'optMotoKamokuIndexKbn1
        '
        Me.optMotoKamokuIndexKbn1.Location = New System.Drawing.Point(112, 21)
        Me.optMotoKamokuIndexKbn1.Name = "optMotoKamokuIndexKbn1"
        Me.optMotoKamokuIndexKbn1.Size = New System.Drawing.Size(96, 20)
        Me.optMotoKamokuIndexKbn1.TabIndex = 1
        Me.optMotoKamokuIndexKbn1.Text = "出力しない"
        '
        'gpbMotoDenpyoSetting
        '
        Me.gpbMotoDenpyoSetting.Controls.Add(Me.gpbZeigakuGedanOutput)
        Me.gpbMotoDenpyoSetting.Controls.Add(Me.gpbMotoShohizeiKbnSettei)
        Me.gpbMotoDenpyoSetting.Controls.Add(Me.pnlMotoDenpyoNumberKbn)
        Me.gpbMotoDenpyoSetting.Controls.Add(Me.pnlMotoKamokuCodeKbn)
        Me.gpbMotoDenpyoSetting.Controls.Add(Me.pnlMotoAiteHojoNameKbn)
        Me.gpbMotoDenpyoSetting.Controls.Add(Me.pnlMotoBumonCodeKbn)
        Me.gpbMotoDenpyoSetting.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance13.ForeColor = System.Drawing.Color.Blue
        Me.gpbMotoDenpyoSetting.HeaderAppearance = Appearance13
        Me.gpbMotoDenpyoSetting.Location = New System.Drawing.Point(440, 28)
        Me.gpbMotoDenpyoSetting.Name = "gpbMotoDenpyoSetting"
        Me.gpbMotoDenpyoSetting.Size = New System.Drawing.Size(400, 339)
        Me.gpbMotoDenpyoSetting.TabIndex = 8
        Me.gpbMotoDenpyoSetting.Text = "仕訳伝票関連"
        '
        'gpbMotoShohizeiKbnSettei
        '
        Me.gpbMotoShohizeiKbnSettei.Controls.Add(Me.pnlMotoShohizeiOutputKbn)
        Me.gpbMotoShohizeiKbnSettei.Controls.Add(Me.pnlMotoKazeiKbnOutputKbn)
        Me.gpbMotoShohizeiKbnSettei.Controls.Add(Me.pnlMotoKazeiKbnRyakuShikiOutputKbn)
        Me.gpbMotoShohizeiKbnSettei.Controls.Add(Me.pnlMotoKazeiKbnFukazeiOutputKbn)
        Me.gpbMotoShohizeiKbnSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance14.ForeColor = System.Drawing.Color.Blue
        Me.gpbMotoShohizeiKbnSettei.HeaderAppearance = Appearance14
        Me.gpbMotoShohizeiKbnSettei.Location = New System.Drawing.Point(8, 126)
        Me.gpbMotoShohizeiKbnSettei.Name = "gpbMotoShohizeiKbnSettei"
        Me.gpbMotoShohizeiKbnSettei.Size = New System.Drawing.Size(384, 142)
        Me.gpbMotoShohizeiKbnSettei.TabIndex = 4
        Me.gpbMotoShohizeiKbnSettei.Text = "消費税区分等"
        '
        'pnlMotoShohizeiOutputKbn
        '
        Me.pnlMotoShohizeiOutputKbn.Controls.Add(Me.optMotoShohizeiOutputKbn1)
        Me.pnlMotoShohizeiOutputKbn.Controls.Add(Me.optMotoShohizeiOutputKbn0)
        Me.pnlMotoShohizeiOutputKbn.Controls.Add(Me.uclMotoShohizeiOutputKbn)
        Me.pnlMotoShohizeiOutputKbn.Location = New System.Drawing.Point(8, 22)
        Me.pnlMotoShohizeiOutputKbn.Name = "pnlMotoShohizeiOutputKbn"
        Me.pnlMotoShohizeiOutputKbn.Size = New System.Drawing.Size(360, 20)
        Me.pnlMotoShohizeiOutputKbn.TabIndex = 0
        '
        'optMotoShohizeiOutputKbn1
        '
        Me.optMotoShohizeiOutputKbn1.Location = New System.Drawing.Point(240, 0)
        Me.optMotoShohizeiOutputKbn1.Name = "optMotoShohizeiOutputKbn1"
        Me.optMotoShohizeiOutputKbn1.Size = New System.Drawing.Size(96, 20)
        Me.optMotoShohizeiOutputKbn1.TabIndex = 1
        Me.optMotoShohizeiOutputKbn1.Text = "出力しない"
        '
        'optMotoShohizeiOutputKbn0
        '
        Me.optMotoShohizeiOutputKbn0.Location = New System.Drawing.Point(144, 0)
        Me.optMotoShohizeiOutputKbn0.Name = "optMotoShohizeiOutputKbn0"
        Me.optMotoShohizeiOutputKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optMotoShohizeiOutputKbn0.TabIndex = 0
        Me.optMotoShohizeiOutputKbn0.Text = "出力する"
        '
        'uclMotoShohizeiOutputKbn
        '
        Me.uclMotoShohizeiOutputKbn.Location = New System.Drawing.Point(8, 0)
        Me.uclMotoShohizeiOutputKbn.Name = "uclMotoShohizeiOutputKbn"
        Me.uclMotoShohizeiOutputKbn.Size = New System.Drawing.Size(128, 20)
        Me.uclMotoShohizeiOutputKbn.TabIndex = 11
        Me.uclMotoShohizeiOutputKbn.TabStop = False
        Me.uclMotoShohizeiOutputKbn.Text = "消費税区分情報"
        '
        'pnlMotoKazeiKbnOutputKbn
        '
        Me.pnlMotoKazeiKbnOutputKbn.Controls.Add(Me.optMotoKazeiKbnOutputKbn0)
        Me.pnlMotoKazeiKbnOutputKbn.Controls.Add(Me.optMotoKazeiKbnOutputKbn1)
        Me.pnlMotoKazeiKbnOutputKbn.Controls.Add(Me.uclMotoKazeiKbnOutputKbn)
        Me.pnlMotoKazeiKbnOutputKbn.Location = New System.Drawing.Point(8, 50)
        Me.pnlMotoKazeiKbnOutputKbn.Name = "pnlMotoKazeiKbnOutputKbn"
        Me.pnlMotoKazeiKbnOutputKbn.Size = New System.Drawing.Size(368, 20)
        Me.pnlMotoKazeiKbnOutputKbn.TabIndex = 1
        '
        'optMotoKazeiKbnOutputKbn0
        '
        Me.optMotoKazeiKbnOutputKbn0.Location = New System.Drawing.Point(144, 0)
        Me.optMotoKazeiKbnOutputKbn0.Name = "optMotoKazeiKbnOutputKbn0"
        Me.optMotoKazeiKbnOutputKbn0.Size = New System.Drawing.Size(88, 20)
        Me.optMotoKazeiKbnOutputKbn0.TabIndex = 0
        Me.optMotoKazeiKbnOutputKbn0.TabStop = True
        Me.optMotoKazeiKbnOutputKbn0.Text = "略式名称"
        '
        'optMotoKazeiKbnOutputKbn1
        '
        Me.optMotoKazeiKbnOutputKbn1.Location = New System.Drawing.Point(240, 0)
        Me.optMotoKazeiKbnOutputKbn1.Name = "optMotoKazeiKbnOutputKbn1"
        Me.optMotoKazeiKbnOutputKbn1.Size = New System.Drawing.Size(128, 20)
        Me.optMotoKazeiKbnOutputKbn1.TabIndex = 1
        Me.optMotoKazeiKbnOutputKbn1.TabStop = True
        Me.optMotoKazeiKbnOutputKbn1.Text = "課税区分(数字)"
        '
        'uclMotoKazeiKbnOutputKbn
        '
        Me.uclMotoKazeiKbnOutputKbn.Location = New System.Drawing.Point(8, 0)
        Me.uclMotoKazeiKbnOutputKbn.Name = "uclMotoKazeiKbnOutputKbn"
        Me.uclMotoKazeiKbnOutputKbn.Size = New System.Drawing.Size(128, 20)
        Me.uclMotoKazeiKbnOutputKbn.TabIndex = 12
        Me.uclMotoKazeiKbnOutputKbn.TabStop = False
        Me.uclMotoKazeiKbnOutputKbn.Text = "課税区分の出力形式"
        '
        'pnlMotoKazeiKbnRyakuShikiOutputKbn
        '
        Me.pnlMotoKazeiKbnRyakuShikiOutputKbn.Controls.Add(Me.optMotoKazeiKbnRyakuShikiOutputKbn0)
        Me.pnlMotoKazeiKbnRyakuShikiOutputKbn.Controls.Add(Me.optMotoKazeiKbnRyakuShikiOutputKbn1)
        Me.pnlMotoKazeiKbnRyakuShikiOutputKbn.Controls.Add(Me.uclMotoKazeiKbnRyakuShikiOutputKbn)
        Me.pnlMotoKazeiKbnRyakuShikiOutputKbn.Location = New System.Drawing.Point(8, 76)
        Me.pnlMotoKazeiKbnRyakuShikiOutputKbn.Name = "pnlMotoKazeiKbnRyakuShikiOutputKbn"
        Me.pnlMotoKazeiKbnRyakuShikiOutputKbn.Size = New System.Drawing.Size(368, 60)
        Me.pnlMotoKazeiKbnRyakuShikiOutputKbn.TabIndex = 2
        '
        'optMotoKazeiKbnRyakuShikiOutputKbn0
        '
        Me.optMotoKazeiKbnRyakuShikiOutputKbn0.Location = New System.Drawing.Point(144, 0)
        Me.optMotoKazeiKbnRyakuShikiOutputKbn0.Name = "optMotoKazeiKbnRyakuShikiOutputKbn0"
        Me.optMotoKazeiKbnRyakuShikiOutputKbn0.Size = New System.Drawing.Size(120, 20)
        Me.optMotoKazeiKbnRyakuShikiOutputKbn0.TabIndex = 0
        Me.optMotoKazeiKbnRyakuShikiOutputKbn0.TabStop = True
        Me.optMotoKazeiKbnRyakuShikiOutputKbn0.Text = "必ず出力する"
        '
        'optMotoKazeiKbnRyakuShikiOutputKbn1
        '
        Me.optMotoKazeiKbnRyakuShikiOutputKbn1.Location = New System.Drawing.Point(144, 18)
        Me.optMotoKazeiKbnRyakuShikiOutputKbn1.Name = "optMotoKazeiKbnRyakuShikiOutputKbn1"
        Me.optMotoKazeiKbnRyakuShikiOutputKbn1.Size = New System.Drawing.Size(220, 38)
        Me.optMotoKazeiKbnRyakuShikiOutputKbn1.TabIndex = 1
        Me.optMotoKazeiKbnRyakuShikiOutputKbn1.TabStop = True
        Me.optMotoKazeiKbnRyakuShikiOutputKbn1.Text = "自科目と仕訳の課税区分略式名称が異なった場合に出力する"
        '
        'uclMotoKazeiKbnRyakuShikiOutputKbn
        '
        Me.uclMotoKazeiKbnRyakuShikiOutputKbn.Location = New System.Drawing.Point(8, 0)
        Me.uclMotoKazeiKbnRyakuShikiOutputKbn.Name = "uclMotoKazeiKbnRyakuShikiOutputKbn"
        Me.uclMotoKazeiKbnRyakuShikiOutputKbn.Size = New System.Drawing.Size(128, 20)
        Me.uclMotoKazeiKbnRyakuShikiOutputKbn.TabIndex = 12
        Me.uclMotoKazeiKbnRyakuShikiOutputKbn.TabStop = False
        Me.uclMotoKazeiKbnRyakuShikiOutputKbn.Text = "略式名称出力方法"
        '
        'pnlMotoKazeiKbnFukazeiOutputKbn
        '
        Me.pnlMotoKazeiKbnFukazeiOutputKbn.Controls.Add(Me.optMotoKazeiKbnFukazeiOutputKbn0)
        Me.pnlMotoKazeiKbnFukazeiOutputKbn.Controls.Add(Me.optMotoKazeiKbnFukazeiOutputKbn1)
        Me.pnlMotoKazeiKbnFukazeiOutputKbn.Controls.Add(Me.uclMotoKazeiKbnFukazeiOutputKbn)
        Me.pnlMotoKazeiKbnFukazeiOutputKbn.Location = New System.Drawing.Point(8, 78)
        Me.pnlMotoKazeiKbnFukazeiOutputKbn.Name = "pnlMotoKazeiKbnFukazeiOutputKbn"
        Me.pnlMotoKazeiKbnFukazeiOutputKbn.Size = New System.Drawing.Size(368, 60)
        Me.pnlMotoKazeiKbnFukazeiOutputKbn.TabIndex = 3
        '
        'optMotoKazeiKbnFukazeiOutputKbn0
        '
        Me.optMotoKazeiKbnFukazeiOutputKbn0.Location = New System.Drawing.Point(144, 0)
        Me.optMotoKazeiKbnFukazeiOutputKbn0.Name = "optMotoKazeiKbnFukazeiOutputKbn0"
        Me.optMotoKazeiKbnFukazeiOutputKbn0.Size = New System.Drawing.Size(120, 20)
        Me.optMotoKazeiKbnFukazeiOutputKbn0.TabIndex = 0
        Me.optMotoKazeiKbnFukazeiOutputKbn0.TabStop = True
        Me.optMotoKazeiKbnFukazeiOutputKbn0.Text = "必ず出力する"
        '
        'optMotoKazeiKbnFukazeiOutputKbn1
        '
        Me.optMotoKazeiKbnFukazeiOutputKbn1.Location = New System.Drawing.Point(144, 18)
        Me.optMotoKazeiKbnFukazeiOutputKbn1.Name = "optMotoKazeiKbnFukazeiOutputKbn1"
        Me.optMotoKazeiKbnFukazeiOutputKbn1.Size = New System.Drawing.Size(208, 38)
        Me.optMotoKazeiKbnFukazeiOutputKbn1.TabIndex = 1
        Me.optMotoKazeiKbnFukazeiOutputKbn1.TabStop = True
        Me.optMotoKazeiKbnFukazeiOutputKbn1.Text = "自科目と仕訳の課税区分が異なった場合に出力する"
        '
        'uclMotoKazeiKbnFukazeiOutputKbn
        '
        Me.uclMotoKazeiKbnFukazeiOutputKbn.Location = New System.Drawing.Point(8, 0)
        Me.uclMotoKazeiKbnFukazeiOutputKbn.Name = "uclMotoKazeiKbnFukazeiOutputKbn"
        Me.uclMotoKazeiKbnFukazeiOutputKbn.Size = New System.Drawing.Size(128, 20)
        Me.uclMotoKazeiKbnFukazeiOutputKbn.TabIndex = 12
        Me.uclMotoKazeiKbnFukazeiOutputKbn.TabStop = False
        Me.uclMotoKazeiKbnFukazeiOutputKbn.Text = "不課税の出力方法"
        '
        'pnlMotoDenpyoNumberKbn
        '
        Me.pnlMotoDenpyoNumberKbn.Controls.Add(Me.uclMotoDenpyoNumberKbn)
        Me.pnlMotoDenpyoNumberKbn.Controls.Add(Me.optMotoDenpyoNumberKbn1)
        Me.pnlMotoDenpyoNumberKbn.Controls.Add(Me.optMotoDenpyoNumberKbn0)
        Me.pnlMotoDenpyoNumberKbn.Location = New System.Drawing.Point(8, 22)
        Me.pnlMotoDenpyoNumberKbn.Name = "pnlMotoDenpyoNumberKbn"
        Me.pnlMotoDenpyoNumberKbn.Size = New System.Drawing.Size(376, 20)
        Me.pnlMotoDenpyoNumberKbn.TabIndex = 0
        '
        'uclMotoDenpyoNumberKbn
        '
        Me.uclMotoDenpyoNumberKbn.Location = New System.Drawing.Point(8, 0)
        Me.uclMotoDenpyoNumberKbn.Name = "uclMotoDenpyoNumberKbn"
        Me.uclMotoDenpyoNumberKbn.Size = New System.Drawing.Size(128, 20)
        Me.uclMotoDenpyoNumberKbn.TabIndex = 7
        Me.uclMotoDenpyoNumberKbn.TabStop = False
        Me.uclMotoDenpyoNumberKbn.Text = "伝票番号"
        '
        'optMotoDenpyoNumberKbn1
        '
        Me.optMotoDenpyoNumberKbn1.Location = New System.Drawing.Point(248, 0)
        Me.optMotoDenpyoNumberKbn1.Name = "optMotoDenpyoNumberKbn1"
        Me.optMotoDenpyoNumberKbn1.Size = New System.Drawing.Size(96, 20)
        Me.optMotoDenpyoNumberKbn1.TabIndex = 1
        Me.optMotoDenpyoNumberKbn1.Text = "出力しない"
        '
        'optMotoDenpyoNumberKbn0
        '
        Me.optMotoDenpyoNumberKbn0.Location = New System.Drawing.Point(152, 0)
        Me.optMotoDenpyoNumberKbn0.Name = "optMotoDenpyoNumberKbn0"
        Me.optMotoDenpyoNumberKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optMotoDenpyoNumberKbn0.TabIndex = 0
        Me.optMotoDenpyoNumberKbn0.Text = "出力する"
        '
        'pnlMotoKamokuCodeKbn
        '
        Me.pnlMotoKamokuCodeKbn.Controls.Add(Me.optMotoKamokuCodeKbn1)
        Me.pnlMotoKamokuCodeKbn.Controls.Add(Me.optMotoKamokuCodeKbn0)
        Me.pnlMotoKamokuCodeKbn.Controls.Add(Me.uclMotoKamokuCodeKbn)
        Me.pnlMotoKamokuCodeKbn.Location = New System.Drawing.Point(8, 50)
        Me.pnlMotoKamokuCodeKbn.Name = "pnlMotoKamokuCodeKbn"
        Me.pnlMotoKamokuCodeKbn.Size = New System.Drawing.Size(376, 20)
        Me.pnlMotoKamokuCodeKbn.TabIndex = 1
        '
        'optMotoKamokuCodeKbn1
        '
        Me.optMotoKamokuCodeKbn1.Location = New System.Drawing.Point(248, 0)
        Me.optMotoKamokuCodeKbn1.Name = "optMotoKamokuCodeKbn1"
        Me.optMotoKamokuCodeKbn1.Size = New System.Drawing.Size(96, 20)
        Me.optMotoKamokuCodeKbn1.TabIndex = 1
        Me.optMotoKamokuCodeKbn1.Text = "出力しない"
        '
        'optMotoKamokuCodeKbn0
        '
        Me.optMotoKamokuCodeKbn0.Location = New System.Drawing.Point(152, 0)
        Me.optMotoKamokuCodeKbn0.Name = "optMotoKamokuCodeKbn0"
        Me.optMotoKamokuCodeKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optMotoKamokuCodeKbn0.TabIndex = 0
        Me.optMotoKamokuCodeKbn0.Text = "出力する"
        '
        'uclMotoKamokuCodeKbn
        '
        Me.uclMotoKamokuCodeKbn.Location = New System.Drawing.Point(8, 0)
        Me.uclMotoKamokuCodeKbn.Name = "uclMotoKamokuCodeKbn"
        Me.uclMotoKamokuCodeKbn.Size = New System.Drawing.Size(128, 20)
        Me.uclMotoKamokuCodeKbn.TabIndex = 7
        Me.uclMotoKamokuCodeKbn.TabStop = False
        Me.uclMotoKamokuCodeKbn.Text = "科目コード"
        '
        'pnlMotoAiteHojoNameKbn
        '
        Me.pnlMotoAiteHojoNameKbn.Controls.Add(Me.optMotoAiteHojoNameKbn1)
        Me.pnlMotoAiteHojoNameKbn.Controls.Add(Me.optMotoAiteHojoNameKbn0)
        Me.pnlMotoAiteHojoNameKbn.Controls.Add(Me.uclMotoAiteHojoNameKbn)
        Me.pnlMotoAiteHojoNameKbn.Location = New System.Drawing.Point(8, 78)
        Me.pnlMotoAiteHojoNameKbn.Name = "pnlMotoAiteHojoNameKbn"
        Me.pnlMotoAiteHojoNameKbn.Size = New System.Drawing.Size(376, 20)
        Me.pnlMotoAiteHojoNameKbn.TabIndex = 2
        '
        'optMotoAiteHojoNameKbn1
        '
        Me.optMotoAiteHojoNameKbn1.Location = New System.Drawing.Point(248, 0)
        Me.optMotoAiteHojoNameKbn1.Name = "optMotoAiteHojoNameKbn1"
        Me.optMotoAiteHojoNameKbn1.Size = New System.Drawing.Size(96, 20)
        Me.optMotoAiteHojoNameKbn1.TabIndex = 1
        Me.optMotoAiteHojoNameKbn1.Text = "出力しない"
        '
        'optMotoAiteHojoNameKbn0
        '
        Me.optMotoAiteHojoNameKbn0.Location = New System.Drawing.Point(152, 0)
        Me.optMotoAiteHojoNameKbn0.Name = "optMotoAiteHojoNameKbn0"
        Me.optMotoAiteHojoNameKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optMotoAiteHojoNameKbn0.TabIndex = 0
        Me.optMotoAiteHojoNameKbn0.Text = "出力する"
        '
        'uclMotoAiteHojoNameKbn
        '
        Me.uclMotoAiteHojoNameKbn.Location = New System.Drawing.Point(8, 0)
        Me.uclMotoAiteHojoNameKbn.Name = "uclMotoAiteHojoNameKbn"
        Me.uclMotoAiteHojoNameKbn.Size = New System.Drawing.Size(128, 20)
        Me.uclMotoAiteHojoNameKbn.TabIndex = 9
        Me.uclMotoAiteHojoNameKbn.TabStop = False
        Me.uclMotoAiteHojoNameKbn.Text = "相手科目の補助"
        '
        'pnlMotoBumonCodeKbn
        '
        Me.pnlMotoBumonCodeKbn.Controls.Add(Me.optMotoBumonCodeKbn1)
        Me.pnlMotoBumonCodeKbn.Controls.Add(Me.optMotoBumonCodeKbn0)
        Me.pnlMotoBumonCodeKbn.Controls.Add(Me.uclMotoBumonCodeKbn)
        Me.pnlMotoBumonCodeKbn.Location = New System.Drawing.Point(8, 106)
        Me.pnlMotoBumonCodeKbn.Name = "pnlMotoBumonCodeKbn"
        Me.pnlMotoBumonCodeKbn.Size = New System.Drawing.Size(376, 20)
        Me.pnlMotoBumonCodeKbn.TabIndex = 3
        '
        'optMotoBumonCodeKbn1
        '
        Me.optMotoBumonCodeKbn1.Location = New System.Drawing.Point(248, 0)
        Me.optMotoBumonCodeKbn1.Name = "optMotoBumonCodeKbn1"
        Me.optMotoBumonCodeKbn1.Size = New System.Drawing.Size(96, 20)
        Me.optMotoBumonCodeKbn1.TabIndex = 1
        Me.optMotoBumonCodeKbn1.Text = "出力しない"
        '
        'optMotoBumonCodeKbn0
        '
        Me.optMotoBumonCodeKbn0.Location = New System.Drawing.Point(152, 0)
        Me.optMotoBumonCodeKbn0.Name = "optMotoBumonCodeKbn0"
        Me.optMotoBumonCodeKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optMotoBumonCodeKbn0.TabIndex = 0
        Me.optMotoBumonCodeKbn0.Text = "出力する"
        '
        'uclMotoBumonCodeKbn
        '
        Me.uclMotoBumonCodeKbn.Location = New System.Drawing.Point(8, 0)
        Me.uclMotoBumonCodeKbn.Name = "uclMotoBumonCodeKbn"
        Me.uclMotoBumonCodeKbn.Size = New System.Drawing.Size(128, 20)
        Me.uclMotoBumonCodeKbn.TabIndex = 10
        Me.uclMotoBumonCodeKbn.TabStop = False
        Me.uclMotoBumonCodeKbn.Text = "部門コード"
        '
        'gpbMotoAiteShokuchiKbn
        '
        Me.gpbMotoAiteShokuchiKbn.Controls.Add(Me.lblMotoAiteShokuchiKbn)
        Me.gpbMotoAiteShokuchiKbn.Controls.Add(Me.btnSettei)
        Me.gpbMotoAiteShokuchiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance22.ForeColor = System.Drawing.Color.Blue
        Me.gpbMotoAiteShokuchiKbn.HeaderAppearance = Appearance22
        Me.gpbMotoAiteShokuchiKbn.Location = New System.Drawing.Point(440, 418)
        Me.gpbMotoAiteShokuchiKbn.Name = "gpbMotoAiteShokuchiKbn"
        Me.gpbMotoAiteShokuchiKbn.Size = New System.Drawing.Size(400, 52)
        Me.gpbMotoAiteShokuchiKbn.TabIndex = 10
        Me.gpbMotoAiteShokuchiKbn.Text = "相手科目が""諸口""勘定の出力"
        '
        'lblMotoAiteShokuchiKbn
        '
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblMotoAiteShokuchiKbn.Appearance = Appearance37
        Me.lblMotoAiteShokuchiKbn.Location = New System.Drawing.Point(72, 21)
        Me.lblMotoAiteShokuchiKbn.Name = "lblMotoAiteShokuchiKbn"
        Me.lblMotoAiteShokuchiKbn.Size = New System.Drawing.Size(280, 24)
        Me.lblMotoAiteShokuchiKbn.TabIndex = 6
        '
        'btnSettei
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.btnSettei.Appearance = Appearance24
        Me.btnSettei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnSettei.ExecuteEnterClick = False
        Me.btnSettei.Location = New System.Drawing.Point(12, 19)
        Me.btnSettei.MoveShiftEnter = True
        Me.btnSettei.Name = "btnSettei"
        Me.btnSettei.Size = New System.Drawing.Size(52, 28)
        Me.btnSettei.TabIndex = 0
        Me.btnSettei.Text = "設定"
        Me.btnSettei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbMotoMiseiProjectMeisaiKbn
        '
        Me.gpbMotoMiseiProjectMeisaiKbn.Controls.Add(Me.optMotoMiseiProjectMeisaiKbn0)
        Me.gpbMotoMiseiProjectMeisaiKbn.Controls.Add(Me.optMotoMiseiProjectMeisaiKbn1)
        Me.gpbMotoMiseiProjectMeisaiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance15.ForeColor = System.Drawing.Color.Blue
        Me.gpbMotoMiseiProjectMeisaiKbn.HeaderAppearance = Appearance15
        Me.gpbMotoMiseiProjectMeisaiKbn.Location = New System.Drawing.Point(440, 472)
        Me.gpbMotoMiseiProjectMeisaiKbn.Name = "gpbMotoMiseiProjectMeisaiKbn"
        Me.gpbMotoMiseiProjectMeisaiKbn.Size = New System.Drawing.Size(400, 48)
        Me.gpbMotoMiseiProjectMeisaiKbn.TabIndex = 11
        Me.gpbMotoMiseiProjectMeisaiKbn.Text = "未成プロジェクトの原価明細"
        '
        'optMotoMiseiProjectMeisaiKbn0
        '
        Me.optMotoMiseiProjectMeisaiKbn0.Location = New System.Drawing.Point(16, 21)
        Me.optMotoMiseiProjectMeisaiKbn0.Name = "optMotoMiseiProjectMeisaiKbn0"
        Me.optMotoMiseiProjectMeisaiKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optMotoMiseiProjectMeisaiKbn0.TabIndex = 0
        Me.optMotoMiseiProjectMeisaiKbn0.Text = "出力する"
        '
        'optMotoMiseiProjectMeisaiKbn1
        '
        Me.optMotoMiseiProjectMeisaiKbn1.Location = New System.Drawing.Point(112, 21)
        Me.optMotoMiseiProjectMeisaiKbn1.Name = "optMotoMiseiProjectMeisaiKbn1"
        Me.optMotoMiseiProjectMeisaiKbn1.Size = New System.Drawing.Size(96, 20)
        Me.optMotoMiseiProjectMeisaiKbn1.TabIndex = 1
        Me.optMotoMiseiProjectMeisaiKbn1.Text = "出力しない"
        '
        'gpbFontSize
        '
        Me.gpbFontSize.Controls.Add(Me.pnlFontSize)
        Me.gpbFontSize.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance16.ForeColor = System.Drawing.Color.Blue
        Me.gpbFontSize.HeaderAppearance = Appearance16
        Me.gpbFontSize.Location = New System.Drawing.Point(24, 465)
        Me.gpbFontSize.Name = "gpbFontSize"
        Me.gpbFontSize.Size = New System.Drawing.Size(408, 48)
        Me.gpbFontSize.TabIndex = 7
        Me.gpbFontSize.Text = "金額文字サイズ"
        '
        'pnlFontSize
        '
        Me.pnlFontSize.Controls.Add(Me.optSmall)
        Me.pnlFontSize.Controls.Add(Me.optMidium)
        Me.pnlFontSize.Controls.Add(Me.optAutoJudge)
        Me.pnlFontSize.Controls.Add(Me.optLarge)
        Me.pnlFontSize.Location = New System.Drawing.Point(16, 20)
        Me.pnlFontSize.Name = "pnlFontSize"
        Me.pnlFontSize.Size = New System.Drawing.Size(384, 20)
        Me.pnlFontSize.TabIndex = 1
        '
        'optSmall
        '
        Me.optSmall.Location = New System.Drawing.Point(290, 0)
        Me.optSmall.Name = "optSmall"
        Me.optSmall.Size = New System.Drawing.Size(88, 20)
        Me.optSmall.TabIndex = 3
        Me.optSmall.Text = "固定：小"
        '
        'optMidium
        '
        Me.optMidium.Location = New System.Drawing.Point(194, 0)
        Me.optMidium.Name = "optMidium"
        Me.optMidium.Size = New System.Drawing.Size(88, 20)
        Me.optMidium.TabIndex = 2
        Me.optMidium.Text = "固定：中"
        '
        'optAutoJudge
        '
        Me.optAutoJudge.Location = New System.Drawing.Point(2, 0)
        Me.optAutoJudge.Name = "optAutoJudge"
        Me.optAutoJudge.Size = New System.Drawing.Size(88, 20)
        Me.optAutoJudge.TabIndex = 0
        Me.optAutoJudge.Text = "自動調整"
        '
        'optLarge
        '
        Me.optLarge.Location = New System.Drawing.Point(98, 0)
        Me.optLarge.Name = "optLarge"
        Me.optLarge.Size = New System.Drawing.Size(88, 20)
        Me.optLarge.TabIndex = 1
        Me.optLarge.Text = "固定：大"
        '
        'gpbZeigakuGedanOutput
        '
        Me.gpbZeigakuGedanOutput.Controls.Add(Me.lblZeigakuGedanBasicRear)
        Me.gpbZeigakuGedanOutput.Controls.Add(Me.lblZeigakuGedanBasicFront)
        Me.gpbZeigakuGedanOutput.Controls.Add(Me.lblZeigakuGedanBasicKbn)
        Me.gpbZeigakuGedanOutput.Controls.Add(Me.pnlZeigakuGedanOutput)
        Me.gpbZeigakuGedanOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance23.ForeColor = System.Drawing.Color.Blue
        Me.gpbZeigakuGedanOutput.HeaderAppearance = Appearance23
        Me.gpbZeigakuGedanOutput.Location = New System.Drawing.Point(8, 269)
        Me.gpbZeigakuGedanOutput.Name = "gpbZeigakuGedanOutput"
        Me.gpbZeigakuGedanOutput.Size = New System.Drawing.Size(384, 66)
        Me.gpbZeigakuGedanOutput.TabIndex = 5
        Me.gpbZeigakuGedanOutput.Text = "消費税額の下段出力設定"
        '
        'lblZeigakuGedanBasicRear
        '
        Me.lblZeigakuGedanBasicRear.Location = New System.Drawing.Point(192, 42)
        Me.lblZeigakuGedanBasicRear.Name = "lblZeigakuGedanBasicRear"
        Me.lblZeigakuGedanBasicRear.Size = New System.Drawing.Size(23, 20)
        Me.lblZeigakuGedanBasicRear.TabIndex = 10
        Me.lblZeigakuGedanBasicRear.Text = "）"
        '
        'lblZeigakuGedanBasicFront
        '
        Me.lblZeigakuGedanBasicFront.Location = New System.Drawing.Point(34, 42)
        Me.lblZeigakuGedanBasicFront.Name = "lblZeigakuGedanBasicFront"
        Me.lblZeigakuGedanBasicFront.Size = New System.Drawing.Size(80, 20)
        Me.lblZeigakuGedanBasicFront.TabIndex = 8
        Me.lblZeigakuGedanBasicFront.TabStop = False
        Me.lblZeigakuGedanBasicFront.Text = "（基本情報"
        '
        'lblZeigakuGedanBasicKbn
        '
        Me.lblZeigakuGedanBasicKbn.Location = New System.Drawing.Point(119, 42)
        Me.lblZeigakuGedanBasicKbn.Name = "lblZeigakuGedanBasicKbn"
        Me.lblZeigakuGedanBasicKbn.Size = New System.Drawing.Size(85, 20)
        Me.lblZeigakuGedanBasicKbn.TabIndex = 9
        Me.lblZeigakuGedanBasicKbn.Text = "出力しない"
        '
        'pnlZeigakuGedanOutput
        '
        Me.pnlZeigakuGedanOutput.Controls.Add(Me.optZeigakuGedanOutput1)
        Me.pnlZeigakuGedanOutput.Controls.Add(Me.optZeigakuGedanOutput2)
        Me.pnlZeigakuGedanOutput.Controls.Add(Me.optZeigakuGedanOutput0)
        Me.pnlZeigakuGedanOutput.Location = New System.Drawing.Point(5, 21)
        Me.pnlZeigakuGedanOutput.Name = "pnlZeigakuGedanOutput"
        Me.pnlZeigakuGedanOutput.Size = New System.Drawing.Size(375, 22)
        Me.pnlZeigakuGedanOutput.TabIndex = 4
        '
        'optZeigakuGedanOutput1
        '
        Me.optZeigakuGedanOutput1.Location = New System.Drawing.Point(184, 0)
        Me.optZeigakuGedanOutput1.Name = "optZeigakuGedanOutput1"
        Me.optZeigakuGedanOutput1.Size = New System.Drawing.Size(96, 20)
        Me.optZeigakuGedanOutput1.TabIndex = 3
        Me.optZeigakuGedanOutput1.TabStop = True
        Me.optZeigakuGedanOutput1.Text = "出力しない"
        '
        'optZeigakuGedanOutput2
        '
        Me.optZeigakuGedanOutput2.Location = New System.Drawing.Point(292, 0)
        Me.optZeigakuGedanOutput2.Name = "optZeigakuGedanOutput2"
        Me.optZeigakuGedanOutput2.Size = New System.Drawing.Size(80, 20)
        Me.optZeigakuGedanOutput2.TabIndex = 4
        Me.optZeigakuGedanOutput2.TabStop = True
        Me.optZeigakuGedanOutput2.Text = "出力する"
        '
        'optZeigakuGedanOutput0
        '
        Me.optZeigakuGedanOutput0.Location = New System.Drawing.Point(8, 0)
        Me.optZeigakuGedanOutput0.Name = "optZeigakuGedanOutput0"
        Me.optZeigakuGedanOutput0.Size = New System.Drawing.Size(168, 20)
        Me.optZeigakuGedanOutput0.TabIndex = 1
        Me.optZeigakuGedanOutput0.TabStop = True
        Me.optZeigakuGedanOutput0.Text = "基本情報の設定に従う" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'frmZaiFw2SoKanjoMotochoYoshikiSettei
        '
        Me.Controls.Add(Me.gpbFontSize)
        Me.Controls.Add(Me.gpbMotoMiseiProjectMeisaiKbn)
        Me.Controls.Add(Me.gpbMotoAiteShokuchiKbn)
        Me.Controls.Add(Me.gpbMotoKamokuIndexKbn)
        Me.Controls.Add(Me.gpbMotoFukusutsuki)
        Me.Controls.Add(Me.gpbMotoTorihikiNashiHojoKbn)
        Me.Controls.Add(Me.gpbMotoTorihikiNashiKamokuKbn)
        Me.Controls.Add(Me.gpbMotoFurikaeMeisaiKbn)
        Me.Controls.Add(Me.gpbMotoFukugoKanjoKbn)
        Me.Controls.Add(Me.gpbMotoRuikeiKbn)
        Me.Controls.Add(Me.gpbMotoPaperKbn)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.gpbMotoDenpyoSetting)
        Me.Name = "frmZaiFw2SoKanjoMotochoYoshikiSettei"
        Me.Controls.SetChildIndex(Me.gpbMotoDenpyoSetting, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbMotoPaperKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbMotoRuikeiKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbMotoFukugoKanjoKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbMotoFurikaeMeisaiKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbMotoTorihikiNashiKamokuKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbMotoTorihikiNashiHojoKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbMotoFukusutsuki, 0)
        Me.Controls.SetChildIndex(Me.gpbMotoKamokuIndexKbn, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbMotoAiteShokuchiKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbMotoMiseiProjectMeisaiKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbFontSize, 0)
        CType(Me.gpbMotoPaperKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMotoPaperKbn.ResumeLayout(False)
        CType(Me.cboMotoPaperKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbMotoRuikeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMotoRuikeiKbn.ResumeLayout(False)
        CType(Me.gpbMotoFukugoKanjoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMotoFukugoKanjoKbn.ResumeLayout(False)
        CType(Me.gpbMotoFurikaeMeisaiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMotoFurikaeMeisaiKbn.ResumeLayout(False)
        CType(Me.gpbMotoTorihikiNashiKamokuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMotoTorihikiNashiKamokuKbn.ResumeLayout(False)
        CType(Me.gpbMotoTorihikiNashiHojoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMotoTorihikiNashiHojoKbn.ResumeLayout(False)
        CType(Me.gpbMotoFukusutsuki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMotoFukusutsuki.ResumeLayout(False)
        Me.pnlMotoPageRenbanKbn.ResumeLayout(False)
        Me.pnlMotoChangePageMonthlyKbn.ResumeLayout(False)
        CType(Me.gpbMotoKamokuIndexKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMotoKamokuIndexKbn.ResumeLayout(False)
        CType(Me.gpbMotoDenpyoSetting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMotoDenpyoSetting.ResumeLayout(False)
        CType(Me.gpbMotoShohizeiKbnSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMotoShohizeiKbnSettei.ResumeLayout(False)
        Me.pnlMotoShohizeiOutputKbn.ResumeLayout(False)
        Me.pnlMotoKazeiKbnOutputKbn.ResumeLayout(False)
        Me.pnlMotoKazeiKbnRyakuShikiOutputKbn.ResumeLayout(False)
        Me.pnlMotoKazeiKbnFukazeiOutputKbn.ResumeLayout(False)
        Me.pnlMotoDenpyoNumberKbn.ResumeLayout(False)
        Me.pnlMotoKamokuCodeKbn.ResumeLayout(False)
        Me.pnlMotoAiteHojoNameKbn.ResumeLayout(False)
        Me.pnlMotoBumonCodeKbn.ResumeLayout(False)
        CType(Me.gpbMotoAiteShokuchiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMotoAiteShokuchiKbn.ResumeLayout(False)
        CType(Me.gpbMotoMiseiProjectMeisaiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMotoMiseiProjectMeisaiKbn.ResumeLayout(False)
        CType(Me.gpbFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbFontSize.ResumeLayout(False)
        Me.pnlFontSize.ResumeLayout(False)
        CType(Me.gpbZeigakuGedanOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbZeigakuGedanOutput.ResumeLayout(False)
        Me.pnlZeigakuGedanOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
