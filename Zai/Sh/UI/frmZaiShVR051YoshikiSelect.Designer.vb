Partial Class frmZaiShVR051YoshikiSelect
    Inherits Zai.Fw.UI.frmZaiFwFormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance
        Dim appearance29 As Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance
        Dim appearance38 As Infragistics.Win.Appearance
        Dim appearance33 As Infragistics.Win.Appearance
        Dim appearance39 As Infragistics.Win.Appearance
        Dim appearance32 As Infragistics.Win.Appearance
        Dim appearance35 As Infragistics.Win.Appearance
        Dim appearance36 As Infragistics.Win.Appearance
        Dim appearance34 As Infragistics.Win.Appearance
        Dim appearance37 As Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance
        Dim appearance11 As Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance
        Dim appearance40 As Infragistics.Win.Appearance
        Dim appearance41 As Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiShVR051YoshikiSelect))
        appearance1 = New Infragistics.Win.Appearance()
        appearance35 = New Infragistics.Win.Appearance()
        appearance38 = New Infragistics.Win.Appearance()
        appearance33 = New Infragistics.Win.Appearance()
        appearance39 = New Infragistics.Win.Appearance()
        appearance32 = New Infragistics.Win.Appearance()
        appearance2 = New Infragistics.Win.Appearance()
        appearance29 = New Infragistics.Win.Appearance()
        appearance5 = New Infragistics.Win.Appearance()
        appearance7 = New Infragistics.Win.Appearance()
        appearance3 = New Infragistics.Win.Appearance()
        appearance6 = New Infragistics.Win.Appearance()
        appearance4 = New Infragistics.Win.Appearance()
        appearance36 = New Infragistics.Win.Appearance()
        appearance34 = New Infragistics.Win.Appearance()
        appearance10 = New Infragistics.Win.Appearance()
        appearance9 = New Infragistics.Win.Appearance()
        appearance11 = New Infragistics.Win.Appearance()
        appearance8 = New Infragistics.Win.Appearance()
        appearance40 = New Infragistics.Win.Appearance()
        appearance41 = New Infragistics.Win.Appearance()
        appearance37 = New Infragistics.Win.Appearance()
        Me.gpbShinkokushoFuhyoYoshikiSelect = New Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlNiwaritokureiKbn = New Ixvorio.Framework.UI.JalnorexPanel()
        Me.chkNiwaritokureiKbn = New Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.lblNiwaritokureiKbn = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlChukiR02April = New Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblChukiR02April2 = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblChukiR02April1 = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblYoshikiKbnChuki = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinkokushoYoshikiKbn = New Ixvorio.Framework.UI.JalnorexLinkLabel()
        Me.cboShinkokushoYoshikiKbn = New Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.lblkushoFuhyoYoshikiSelect = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinkokushoYoshiki = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlFuhyoYoshiki = New Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblKyuzeiritsuTorihikiNashi = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKyuzeiritsuTorihikiAri = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.optFuhyoYoshikiKbn0 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblFuhyoYoshiki2 = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.optFuhyoYoshikiKbn1 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblFuhyoYoshiki1 = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbKeigenTokureiSelect = New Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlKeigenTokurei5_3Kbn = New Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKeigenTokurei5_3Kbn1 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKeigenTokurei5_3Kbn0 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlKeigenTokurei5_2Kbn = New Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKeigenTokurei5_2Kbn1 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKeigenTokurei5_2Kbn0 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlKeigenTokurei5_1Kbn = New Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKeigenTokurei5_1kbn1 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKeigenTokurei5_1kbn0 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblKeigenTokurei5_3Kbn = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKeigenTokurei5_2Kbn = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKeigenTokurei5_1Kbn = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKeigenTokureiSelect = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbTokuKazeiShiireKbn = New Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optTokuKazeiShiireKbn0 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTokuKazeiShiireKbn1 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblTokuKazeiShiireKbn = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbKanpuYoshikiSelect = New Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblKanpuYoshiki2 = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKanpuYoshiki1 = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.optKanpuYoshikiKbn1 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKanpuYoshikiKbn0 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblKanpuYoshikiSelect = New Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.gpbShinkokushoFuhyoYoshikiSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShinkokushoFuhyoYoshikiSelect.SuspendLayout()
        Me.pnlNiwaritokureiKbn.SuspendLayout()
        CType(Me.chkNiwaritokureiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlChukiR02April.SuspendLayout()
        CType(Me.cboShinkokushoYoshikiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFuhyoYoshiki.SuspendLayout()
        CType(Me.gpbKeigenTokureiSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKeigenTokureiSelect.SuspendLayout()
        Me.pnlKeigenTokurei5_3Kbn.SuspendLayout()
        Me.pnlKeigenTokurei5_2Kbn.SuspendLayout()
        Me.pnlKeigenTokurei5_1Kbn.SuspendLayout()
        CType(Me.gpbTokuKazeiShiireKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTokuKazeiShiireKbn.SuspendLayout()
        CType(Me.gpbKanpuYoshikiSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKanpuYoshikiSelect.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.SF12KeyText = ""
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 9
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.FixGuideString = resources.GetString("uclBaseFixGuide.FixGuideString")
        Me.uclBaseFixGuide.TabIndex = 2
        '
        'gpbShinkokushoFuhyoYoshikiSelect
        '
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.pnlNiwaritokureiKbn)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.pnlChukiR02April)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.lblYoshikiKbnChuki)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.lblShinkokushoYoshikiKbn)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.cboShinkokushoYoshikiKbn)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.lblkushoFuhyoYoshikiSelect)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.lblShinkokushoYoshiki)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.pnlFuhyoYoshiki)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Controls.Add(Me.gpbKeigenTokureiSelect)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbShinkokushoFuhyoYoshikiSelect.HeaderAppearance = appearance1
        Me.gpbShinkokushoFuhyoYoshikiSelect.Location = New System.Drawing.Point(24, 48)
        Me.gpbShinkokushoFuhyoYoshikiSelect.Name = "gpbShinkokushoFuhyoYoshikiSelect"
        Me.gpbShinkokushoFuhyoYoshikiSelect.Size = New System.Drawing.Size(897, 214)
        Me.gpbShinkokushoFuhyoYoshikiSelect.TabIndex = 5
        Me.gpbShinkokushoFuhyoYoshikiSelect.Text = "消費税申告書及び付表の様式選択"
        '
        'pnlNiwaritokureiKbn
        '
        Me.pnlNiwaritokureiKbn.Controls.Add(Me.chkNiwaritokureiKbn)
        Me.pnlNiwaritokureiKbn.Controls.Add(Me.lblNiwaritokureiKbn)
        Me.pnlNiwaritokureiKbn.Location = New System.Drawing.Point(50, 82)
        Me.pnlNiwaritokureiKbn.Name = "pnlNiwaritokureiKbn"
        Me.pnlNiwaritokureiKbn.Size = New System.Drawing.Size(350, 36)
        Me.pnlNiwaritokureiKbn.TabIndex = 1
        '
        'chkNiwaritokureiKbn
        '
        appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        appearance35.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        appearance35.FontData.SizeInPoints = 11.25!
        Me.chkNiwaritokureiKbn.Appearance = appearance35
        Me.chkNiwaritokureiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.chkNiwaritokureiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.chkNiwaritokureiKbn.Location = New System.Drawing.Point(0, 0)
        Me.chkNiwaritokureiKbn.Name = "chkNiwaritokureiKbn"
        Me.chkNiwaritokureiKbn.Size = New System.Drawing.Size(170, 15)
        Me.chkNiwaritokureiKbn.TabIndex = 1
        Me.chkNiwaritokureiKbn.Text = "２割特例を選択する"
        '
        'lblNiwaritokureiKbn
        '
        appearance38.TextVAlignAsString = "Middle"
        Me.lblNiwaritokureiKbn.Appearance = appearance38
        Me.lblNiwaritokureiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNiwaritokureiKbn.Location = New System.Drawing.Point(32, 18)
        Me.lblNiwaritokureiKbn.Name = "lblNiwaritokureiKbn"
        Me.lblNiwaritokureiKbn.Size = New System.Drawing.Size(365, 18)
        Me.lblNiwaritokureiKbn.TabIndex = 866
        Me.lblNiwaritokureiKbn.Text = "消費税申告書(一般用)第1表・第2表、付表6"
        '
        'pnlChukiR02April
        '
        Me.pnlChukiR02April.Controls.Add(Me.lblChukiR02April2)
        Me.pnlChukiR02April.Controls.Add(Me.lblChukiR02April1)
        Me.pnlChukiR02April.Location = New System.Drawing.Point(479, 40)
        Me.pnlChukiR02April.Name = "pnlChukiR02April"
        Me.pnlChukiR02April.Size = New System.Drawing.Size(415, 41)
        Me.pnlChukiR02April.TabIndex = 866
        '
        'lblChukiR02April2
        '
        appearance33.TextVAlignAsString = "Middle"
        Me.lblChukiR02April2.Appearance = appearance33
        Me.lblChukiR02April2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukiR02April2.Location = New System.Drawing.Point(22, 22)
        Me.lblChukiR02April2.Name = "lblChukiR02April2"
        Me.lblChukiR02April2.Size = New System.Drawing.Size(365, 18)
        Me.lblChukiR02April2.TabIndex = 866
        Me.lblChukiR02April2.Text = "課税期間分」と記載された消費税申告書を使用します。"
        '
        'lblChukiR02April1
        '
        appearance39.TextVAlignAsString = "Middle"
        Me.lblChukiR02April1.Appearance = appearance39
        Me.lblChukiR02April1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukiR02April1.Location = New System.Drawing.Point(3, 3)
        Me.lblChukiR02April1.Name = "lblChukiR02April1"
        Me.lblChukiR02April1.Size = New System.Drawing.Size(410, 18)
        Me.lblChukiR02April1.TabIndex = 865
        Me.lblChukiR02April1.Text = "※令和2年4月改正様式は右側に「令和元年十月一日以後終了" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblYoshikiKbnChuki
        '
        appearance32.TextVAlignAsString = "Middle"
        Me.lblYoshikiKbnChuki.Appearance = appearance32
        Me.lblYoshikiKbnChuki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoshikiKbnChuki.Location = New System.Drawing.Point(470, 26)
        Me.lblYoshikiKbnChuki.Name = "lblYoshikiKbnChuki"
        Me.lblYoshikiKbnChuki.Size = New System.Drawing.Size(429, 50)
        Me.lblYoshikiKbnChuki.TabIndex = 862
        Me.lblYoshikiKbnChuki.Text = "※平成27年改正様式と平成26年改正様式の申告書は同じ様式" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　となりますが、平成2" & _
    "7年4月1日以降の課税期間で電子申告を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　おこなう場合は、「平成27年4月改正様式」を選択してください。"
        '
        'lblShinkokushoYoshikiKbn
        '
        Me.lblShinkokushoYoshikiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoYoshikiKbn.Location = New System.Drawing.Point(226, 48)
        Me.lblShinkokushoYoshikiKbn.Name = "lblShinkokushoYoshikiKbn"
        Me.lblShinkokushoYoshikiKbn.Size = New System.Drawing.Size(269, 23)
        Me.lblShinkokushoYoshikiKbn.TabIndex = 2
        Me.lblShinkokushoYoshikiKbn.TabStop = True
        Me.lblShinkokushoYoshikiKbn.Text = "消費税申告書様式の選択方法について"
        Me.lblShinkokushoYoshikiKbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboShinkokushoYoshikiKbn
        '
        Me.cboShinkokushoYoshikiKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Color
        Me.cboShinkokushoYoshikiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShinkokushoYoshikiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboShinkokushoYoshikiKbn.Location = New System.Drawing.Point(38, 48)
        Me.cboShinkokushoYoshikiKbn.Name = "cboShinkokushoYoshikiKbn"
        Me.cboShinkokushoYoshikiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboShinkokushoYoshikiKbn.Size = New System.Drawing.Size(182, 22)
        Me.cboShinkokushoYoshikiKbn.TabIndex = 0
        Me.cboShinkokushoYoshikiKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.cboShinkokushoYoshikiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cboShinkokushoYoshikiKbn.Value = ""
        '
        'lblkushoFuhyoYoshikiSelect
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.lblkushoFuhyoYoshikiSelect.Appearance = appearance2
        Me.lblkushoFuhyoYoshikiSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkushoFuhyoYoshikiSelect.Location = New System.Drawing.Point(23, 26)
        Me.lblkushoFuhyoYoshikiSelect.Name = "lblkushoFuhyoYoshikiSelect"
        Me.lblkushoFuhyoYoshikiSelect.Size = New System.Drawing.Size(357, 16)
        Me.lblkushoFuhyoYoshikiSelect.TabIndex = 857
        Me.lblkushoFuhyoYoshikiSelect.Text = "消費税申告書及び付表の様式を選択してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblShinkokushoYoshiki
        '
        Me.lblShinkokushoYoshiki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoYoshiki.Location = New System.Drawing.Point(40, 80)
        Me.lblShinkokushoYoshiki.Name = "lblShinkokushoYoshiki"
        Me.lblShinkokushoYoshiki.Size = New System.Drawing.Size(385, 16)
        Me.lblShinkokushoYoshiki.TabIndex = 861
        Me.lblShinkokushoYoshiki.Text = "（平成26年3月31日以前に終了する課税期間の場合に使用）"
        '
        'pnlFuhyoYoshiki
        '
        Me.pnlFuhyoYoshiki.Controls.Add(Me.lblKyuzeiritsuTorihikiNashi)
        Me.pnlFuhyoYoshiki.Controls.Add(Me.lblKyuzeiritsuTorihikiAri)
        Me.pnlFuhyoYoshiki.Controls.Add(Me.optFuhyoYoshikiKbn0)
        Me.pnlFuhyoYoshiki.Controls.Add(Me.lblFuhyoYoshiki2)
        Me.pnlFuhyoYoshiki.Controls.Add(Me.optFuhyoYoshikiKbn1)
        Me.pnlFuhyoYoshiki.Controls.Add(Me.lblFuhyoYoshiki1)
        Me.pnlFuhyoYoshiki.Location = New System.Drawing.Point(64, 78)
        Me.pnlFuhyoYoshiki.Name = "pnlFuhyoYoshiki"
        Me.pnlFuhyoYoshiki.Size = New System.Drawing.Size(715, 96)
        Me.pnlFuhyoYoshiki.TabIndex = 2
        '
        'lblKyuzeiritsuTorihikiNashi
        '
        appearance29.ForeColor = System.Drawing.Color.Red
        Me.lblKyuzeiritsuTorihikiNashi.Appearance = appearance29
        Me.lblKyuzeiritsuTorihikiNashi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuzeiritsuTorihikiNashi.Location = New System.Drawing.Point(467, 7)
        Me.lblKyuzeiritsuTorihikiNashi.Name = "lblKyuzeiritsuTorihikiNashi"
        Me.lblKyuzeiritsuTorihikiNashi.Size = New System.Drawing.Size(243, 15)
        Me.lblKyuzeiritsuTorihikiNashi.TabIndex = 861
        Me.lblKyuzeiritsuTorihikiNashi.Text = "※旧税率（8%以下）の取引がない場合"
        '
        'lblKyuzeiritsuTorihikiAri
        '
        appearance5.ForeColor = System.Drawing.Color.Red
        Me.lblKyuzeiritsuTorihikiAri.Appearance = appearance5
        Me.lblKyuzeiritsuTorihikiAri.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuzeiritsuTorihikiAri.Location = New System.Drawing.Point(467, 56)
        Me.lblKyuzeiritsuTorihikiAri.Name = "lblKyuzeiritsuTorihikiAri"
        Me.lblKyuzeiritsuTorihikiAri.Size = New System.Drawing.Size(243, 15)
        Me.lblKyuzeiritsuTorihikiAri.TabIndex = 862
        Me.lblKyuzeiritsuTorihikiAri.Text = "※旧税率（8%以下）の取引がある場合"
        '
        'optFuhyoYoshikiKbn0
        '
        Me.optFuhyoYoshikiKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optFuhyoYoshikiKbn0.Location = New System.Drawing.Point(8, 4)
        Me.optFuhyoYoshikiKbn0.Name = "optFuhyoYoshikiKbn0"
        Me.optFuhyoYoshikiKbn0.Size = New System.Drawing.Size(640, 24)
        Me.optFuhyoYoshikiKbn0.TabIndex = 0
        Me.optFuhyoYoshikiKbn0.Text = "消費税申告書(一般用)､付表2、特定課税仕入れがある場合の課税標準額等の内訳書"
        '
        'lblFuhyoYoshiki2
        '
        appearance7.TextVAlignAsString = "Middle"
        Me.lblFuhyoYoshiki2.Appearance = appearance7
        Me.lblFuhyoYoshiki2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFuhyoYoshiki2.Location = New System.Drawing.Point(24, 76)
        Me.lblFuhyoYoshiki2.Name = "lblFuhyoYoshiki2"
        Me.lblFuhyoYoshiki2.Size = New System.Drawing.Size(683, 16)
        Me.lblFuhyoYoshiki2.TabIndex = 862
        Me.lblFuhyoYoshiki2.Text = "（平成27年10月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用）"
        '
        'optFuhyoYoshikiKbn1
        '
        Me.optFuhyoYoshikiKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optFuhyoYoshikiKbn1.Location = New System.Drawing.Point(8, 52)
        Me.optFuhyoYoshikiKbn1.Name = "optFuhyoYoshikiKbn1"
        Me.optFuhyoYoshikiKbn1.Size = New System.Drawing.Size(640, 24)
        Me.optFuhyoYoshikiKbn1.TabIndex = 1
        Me.optFuhyoYoshikiKbn1.Text = "消費税申告書(一般用)､付表1､付表2-(2)、特定課税仕入れがある場合の課税標準額等の内訳書"
        '
        'lblFuhyoYoshiki1
        '
        appearance3.TextVAlignAsString = "Middle"
        Me.lblFuhyoYoshiki1.Appearance = appearance3
        Me.lblFuhyoYoshiki1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFuhyoYoshiki1.Location = New System.Drawing.Point(24, 28)
        Me.lblFuhyoYoshiki1.Name = "lblFuhyoYoshiki1"
        Me.lblFuhyoYoshiki1.Size = New System.Drawing.Size(683, 16)
        Me.lblFuhyoYoshiki1.TabIndex = 860
        Me.lblFuhyoYoshiki1.Text = "（平成27年10月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に使用）"
        '
        'gpbKeigenTokureiSelect
        '
        Me.gpbKeigenTokureiSelect.Controls.Add(Me.pnlKeigenTokurei5_3Kbn)
        Me.gpbKeigenTokureiSelect.Controls.Add(Me.pnlKeigenTokurei5_2Kbn)
        Me.gpbKeigenTokureiSelect.Controls.Add(Me.pnlKeigenTokurei5_1Kbn)
        Me.gpbKeigenTokureiSelect.Controls.Add(Me.lblKeigenTokurei5_3Kbn)
        Me.gpbKeigenTokureiSelect.Controls.Add(Me.lblKeigenTokurei5_2Kbn)
        Me.gpbKeigenTokureiSelect.Controls.Add(Me.lblKeigenTokurei5_1Kbn)
        Me.gpbKeigenTokureiSelect.Controls.Add(Me.lblKeigenTokureiSelect)
        Me.gpbKeigenTokureiSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance6.ForeColor = System.Drawing.Color.Blue
        Me.gpbKeigenTokureiSelect.HeaderAppearance = appearance6
        Me.gpbKeigenTokureiSelect.Location = New System.Drawing.Point(38, 78)
        Me.gpbKeigenTokureiSelect.Name = "gpbKeigenTokureiSelect"
        Me.gpbKeigenTokureiSelect.Size = New System.Drawing.Size(838, 118)
        Me.gpbKeigenTokureiSelect.TabIndex = 3
        Me.gpbKeigenTokureiSelect.Text = "中小事業者の税額計算の特例の様式選択"
        '
        'pnlKeigenTokurei5_3Kbn
        '
        Me.pnlKeigenTokurei5_3Kbn.Controls.Add(Me.optKeigenTokurei5_3Kbn1)
        Me.pnlKeigenTokurei5_3Kbn.Controls.Add(Me.optKeigenTokurei5_3Kbn0)
        Me.pnlKeigenTokurei5_3Kbn.Location = New System.Drawing.Point(642, 93)
        Me.pnlKeigenTokurei5_3Kbn.Name = "pnlKeigenTokurei5_3Kbn"
        Me.pnlKeigenTokurei5_3Kbn.Size = New System.Drawing.Size(190, 20)
        Me.pnlKeigenTokurei5_3Kbn.TabIndex = 2
        '
        'optKeigenTokurei5_3Kbn1
        '
        Me.optKeigenTokurei5_3Kbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKeigenTokurei5_3Kbn1.Location = New System.Drawing.Point(5, -2)
        Me.optKeigenTokurei5_3Kbn1.Name = "optKeigenTokurei5_3Kbn1"
        Me.optKeigenTokurei5_3Kbn1.Size = New System.Drawing.Size(82, 21)
        Me.optKeigenTokurei5_3Kbn1.TabIndex = 4
        Me.optKeigenTokurei5_3Kbn1.Text = "使用する"
        '
        'optKeigenTokurei5_3Kbn0
        '
        Me.optKeigenTokurei5_3Kbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKeigenTokurei5_3Kbn0.Location = New System.Drawing.Point(93, -2)
        Me.optKeigenTokurei5_3Kbn0.Name = "optKeigenTokurei5_3Kbn0"
        Me.optKeigenTokurei5_3Kbn0.Size = New System.Drawing.Size(94, 21)
        Me.optKeigenTokurei5_3Kbn0.TabIndex = 5
        Me.optKeigenTokurei5_3Kbn0.Text = "使用しない"
        '
        'pnlKeigenTokurei5_2Kbn
        '
        Me.pnlKeigenTokurei5_2Kbn.Controls.Add(Me.optKeigenTokurei5_2Kbn1)
        Me.pnlKeigenTokurei5_2Kbn.Controls.Add(Me.optKeigenTokurei5_2Kbn0)
        Me.pnlKeigenTokurei5_2Kbn.Location = New System.Drawing.Point(642, 70)
        Me.pnlKeigenTokurei5_2Kbn.Name = "pnlKeigenTokurei5_2Kbn"
        Me.pnlKeigenTokurei5_2Kbn.Size = New System.Drawing.Size(190, 20)
        Me.pnlKeigenTokurei5_2Kbn.TabIndex = 1
        '
        'optKeigenTokurei5_2Kbn1
        '
        Me.optKeigenTokurei5_2Kbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKeigenTokurei5_2Kbn1.Location = New System.Drawing.Point(5, -1)
        Me.optKeigenTokurei5_2Kbn1.Name = "optKeigenTokurei5_2Kbn1"
        Me.optKeigenTokurei5_2Kbn1.Size = New System.Drawing.Size(82, 21)
        Me.optKeigenTokurei5_2Kbn1.TabIndex = 2
        Me.optKeigenTokurei5_2Kbn1.Text = "使用する"
        '
        'optKeigenTokurei5_2Kbn0
        '
        Me.optKeigenTokurei5_2Kbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKeigenTokurei5_2Kbn0.Location = New System.Drawing.Point(93, -1)
        Me.optKeigenTokurei5_2Kbn0.Name = "optKeigenTokurei5_2Kbn0"
        Me.optKeigenTokurei5_2Kbn0.Size = New System.Drawing.Size(94, 21)
        Me.optKeigenTokurei5_2Kbn0.TabIndex = 3
        Me.optKeigenTokurei5_2Kbn0.Text = "使用しない"
        '
        'pnlKeigenTokurei5_1Kbn
        '
        Me.pnlKeigenTokurei5_1Kbn.Controls.Add(Me.optKeigenTokurei5_1kbn1)
        Me.pnlKeigenTokurei5_1Kbn.Controls.Add(Me.optKeigenTokurei5_1kbn0)
        Me.pnlKeigenTokurei5_1Kbn.Location = New System.Drawing.Point(642, 41)
        Me.pnlKeigenTokurei5_1Kbn.Name = "pnlKeigenTokurei5_1Kbn"
        Me.pnlKeigenTokurei5_1Kbn.Size = New System.Drawing.Size(190, 29)
        Me.pnlKeigenTokurei5_1Kbn.TabIndex = 0
        '
        'optKeigenTokurei5_1kbn1
        '
        Me.optKeigenTokurei5_1kbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKeigenTokurei5_1kbn1.Location = New System.Drawing.Point(5, 3)
        Me.optKeigenTokurei5_1kbn1.Name = "optKeigenTokurei5_1kbn1"
        Me.optKeigenTokurei5_1kbn1.Size = New System.Drawing.Size(82, 24)
        Me.optKeigenTokurei5_1kbn1.TabIndex = 0
        Me.optKeigenTokurei5_1kbn1.Text = "使用する"
        '
        'optKeigenTokurei5_1kbn0
        '
        Me.optKeigenTokurei5_1kbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKeigenTokurei5_1kbn0.Location = New System.Drawing.Point(93, 5)
        Me.optKeigenTokurei5_1kbn0.Name = "optKeigenTokurei5_1kbn0"
        Me.optKeigenTokurei5_1kbn0.Size = New System.Drawing.Size(94, 20)
        Me.optKeigenTokurei5_1kbn0.TabIndex = 1
        Me.optKeigenTokurei5_1kbn0.Text = "使用しない"
        '
        'lblKeigenTokurei5_3Kbn
        '
        appearance4.TextVAlignAsString = "Middle"
        Me.lblKeigenTokurei5_3Kbn.Appearance = appearance4
        Me.lblKeigenTokurei5_3Kbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeigenTokurei5_3Kbn.Location = New System.Drawing.Point(39, 93)
        Me.lblKeigenTokurei5_3Kbn.Name = "lblKeigenTokurei5_3Kbn"
        Me.lblKeigenTokurei5_3Kbn.Size = New System.Drawing.Size(507, 19)
        Me.lblKeigenTokurei5_3Kbn.TabIndex = 860
        Me.lblKeigenTokurei5_3Kbn.Text = "課税仕入れ等の税額の計算表〔小売等軽減売上割合を使用する課税期間用〕"
        '
        'lblKeigenTokurei5_2Kbn
        '
        appearance36.TextVAlignAsString = "Middle"
        Me.lblKeigenTokurei5_2Kbn.Appearance = appearance36
        Me.lblKeigenTokurei5_2Kbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeigenTokurei5_2Kbn.Location = New System.Drawing.Point(39, 70)
        Me.lblKeigenTokurei5_2Kbn.Name = "lblKeigenTokurei5_2Kbn"
        Me.lblKeigenTokurei5_2Kbn.Size = New System.Drawing.Size(567, 22)
        Me.lblKeigenTokurei5_2Kbn.TabIndex = 859
        Me.lblKeigenTokurei5_2Kbn.Text = "課税資産の譲渡等の対価の額の計算表〔小売等軽減仕入割合を使用する課税期間用〕"
        '
        'lblKeigenTokurei5_1Kbn
        '
        appearance34.TextVAlignAsString = "Middle"
        Me.lblKeigenTokurei5_1Kbn.Appearance = appearance34
        Me.lblKeigenTokurei5_1Kbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeigenTokurei5_1Kbn.Location = New System.Drawing.Point(39, 46)
        Me.lblKeigenTokurei5_1Kbn.Name = "lblKeigenTokurei5_1Kbn"
        Me.lblKeigenTokurei5_1Kbn.Size = New System.Drawing.Size(585, 24)
        Me.lblKeigenTokurei5_1Kbn.TabIndex = 858
        Me.lblKeigenTokurei5_1Kbn.Text = "課税資産の譲渡等の対価の額の計算表〔軽減売上割合(10営業日)を使用する課税期間用〕"
        '
        'lblKeigenTokureiSelect
        '
        appearance10.TextVAlignAsString = "Middle"
        Me.lblKeigenTokureiSelect.Appearance = appearance10
        Me.lblKeigenTokureiSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeigenTokureiSelect.Location = New System.Drawing.Point(23, 26)
        Me.lblKeigenTokureiSelect.Name = "lblKeigenTokureiSelect"
        Me.lblKeigenTokureiSelect.Size = New System.Drawing.Size(538, 16)
        Me.lblKeigenTokureiSelect.TabIndex = 857
        Me.lblKeigenTokureiSelect.Text = "中小事業者の税額計算の特例を適用する場合、使用する計算表を選択してください。"
        '
        'gpbTokuKazeiShiireKbn
        '
        Me.gpbTokuKazeiShiireKbn.Controls.Add(Me.optTokuKazeiShiireKbn0)
        Me.gpbTokuKazeiShiireKbn.Controls.Add(Me.optTokuKazeiShiireKbn1)
        Me.gpbTokuKazeiShiireKbn.Controls.Add(Me.lblTokuKazeiShiireKbn)
        Me.gpbTokuKazeiShiireKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        appearance9.ForeColor = System.Drawing.Color.Blue
        Me.gpbTokuKazeiShiireKbn.HeaderAppearance = appearance9
        Me.gpbTokuKazeiShiireKbn.Location = New System.Drawing.Point(24, 273)
        Me.gpbTokuKazeiShiireKbn.Name = "gpbTokuKazeiShiireKbn"
        Me.gpbTokuKazeiShiireKbn.Size = New System.Drawing.Size(570, 56)
        Me.gpbTokuKazeiShiireKbn.TabIndex = 6
        Me.gpbTokuKazeiShiireKbn.Text = "特定課税仕入れがある場合の課税標準額等の内訳書の様式選択"
        '
        'optTokuKazeiShiireKbn0
        '
        Me.optTokuKazeiShiireKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTokuKazeiShiireKbn0.Location = New System.Drawing.Point(470, 22)
        Me.optTokuKazeiShiireKbn0.Name = "optTokuKazeiShiireKbn0"
        Me.optTokuKazeiShiireKbn0.Size = New System.Drawing.Size(94, 24)
        Me.optTokuKazeiShiireKbn0.TabIndex = 1
        Me.optTokuKazeiShiireKbn0.Text = "使用しない"
        '
        'optTokuKazeiShiireKbn1
        '
        Me.optTokuKazeiShiireKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTokuKazeiShiireKbn1.Location = New System.Drawing.Point(382, 22)
        Me.optTokuKazeiShiireKbn1.Name = "optTokuKazeiShiireKbn1"
        Me.optTokuKazeiShiireKbn1.Size = New System.Drawing.Size(82, 24)
        Me.optTokuKazeiShiireKbn1.TabIndex = 0
        Me.optTokuKazeiShiireKbn1.Text = "使用する"
        '
        'lblTokuKazeiShiireKbn
        '
        appearance11.TextVAlignAsString = "Middle"
        Me.lblTokuKazeiShiireKbn.Appearance = appearance11
        Me.lblTokuKazeiShiireKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuKazeiShiireKbn.Location = New System.Drawing.Point(23, 26)
        Me.lblTokuKazeiShiireKbn.Name = "lblTokuKazeiShiireKbn"
        Me.lblTokuKazeiShiireKbn.Size = New System.Drawing.Size(353, 16)
        Me.lblTokuKazeiShiireKbn.TabIndex = 858
        Me.lblTokuKazeiShiireKbn.Text = "特定課税仕入れがある場合の課税標準額等の内訳書"
        '
        'gpbKanpuYoshikiSelect
        '
        Me.gpbKanpuYoshikiSelect.Controls.Add(Me.lblKanpuYoshiki2)
        Me.gpbKanpuYoshikiSelect.Controls.Add(Me.lblKanpuYoshiki1)
        Me.gpbKanpuYoshikiSelect.Controls.Add(Me.optKanpuYoshikiKbn1)
        Me.gpbKanpuYoshikiSelect.Controls.Add(Me.optKanpuYoshikiKbn0)
        Me.gpbKanpuYoshikiSelect.Controls.Add(Me.lblKanpuYoshikiSelect)
        Me.gpbKanpuYoshikiSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance8.ForeColor = System.Drawing.Color.Blue
        Me.gpbKanpuYoshikiSelect.HeaderAppearance = appearance8
        Me.gpbKanpuYoshikiSelect.Location = New System.Drawing.Point(24, 339)
        Me.gpbKanpuYoshikiSelect.Name = "gpbKanpuYoshikiSelect"
        Me.gpbKanpuYoshikiSelect.Size = New System.Drawing.Size(570, 144)
        Me.gpbKanpuYoshikiSelect.TabIndex = 7
        Me.gpbKanpuYoshikiSelect.Text = "還付申告に関する明細書の様式選択"
        '
        'lblKanpuYoshiki2
        '
        appearance40.TextVAlignAsString = "Middle"
        Me.lblKanpuYoshiki2.Appearance = appearance40
        Me.lblKanpuYoshiki2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanpuYoshiki2.Location = New System.Drawing.Point(104, 114)
        Me.lblKanpuYoshiki2.Name = "lblKanpuYoshiki2"
        Me.lblKanpuYoshiki2.Size = New System.Drawing.Size(384, 16)
        Me.lblKanpuYoshiki2.TabIndex = 859
        Me.lblKanpuYoshiki2.Text = "（提出日が、平成24年3月31日以前の場合に使用）"
        '
        'lblKanpuYoshiki1
        '
        appearance41.TextVAlignAsString = "Middle"
        Me.lblKanpuYoshiki1.Appearance = appearance41
        Me.lblKanpuYoshiki1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanpuYoshiki1.Location = New System.Drawing.Point(104, 70)
        Me.lblKanpuYoshiki1.Name = "lblKanpuYoshiki1"
        Me.lblKanpuYoshiki1.Size = New System.Drawing.Size(384, 16)
        Me.lblKanpuYoshiki1.TabIndex = 858
        Me.lblKanpuYoshiki1.Text = "（提出日が、平成24年4月1日以降の場合に使用）"
        '
        'optKanpuYoshikiKbn1
        '
        Me.optKanpuYoshikiKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKanpuYoshikiKbn1.Location = New System.Drawing.Point(27, 46)
        Me.optKanpuYoshikiKbn1.Name = "optKanpuYoshikiKbn1"
        Me.optKanpuYoshikiKbn1.Size = New System.Drawing.Size(461, 24)
        Me.optKanpuYoshikiKbn1.TabIndex = 0
        Me.optKanpuYoshikiKbn1.Text = "新様式　消費税の還付申告に関する明細書"
        '
        'optKanpuYoshikiKbn0
        '
        Me.optKanpuYoshikiKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKanpuYoshikiKbn0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.optKanpuYoshikiKbn0.Location = New System.Drawing.Point(27, 90)
        Me.optKanpuYoshikiKbn0.Name = "optKanpuYoshikiKbn0"
        Me.optKanpuYoshikiKbn0.Size = New System.Drawing.Size(456, 24)
        Me.optKanpuYoshikiKbn0.TabIndex = 1
        Me.optKanpuYoshikiKbn0.Text = "旧様式　仕入控除税額に関する明細書"
        '
        'lblKanpuYoshikiSelect
        '
        appearance37.TextVAlignAsString = "Middle"
        Me.lblKanpuYoshikiSelect.Appearance = appearance37
        Me.lblKanpuYoshikiSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanpuYoshikiSelect.Location = New System.Drawing.Point(23, 26)
        Me.lblKanpuYoshikiSelect.Name = "lblKanpuYoshikiSelect"
        Me.lblKanpuYoshikiSelect.Size = New System.Drawing.Size(457, 16)
        Me.lblKanpuYoshikiSelect.TabIndex = 857
        Me.lblKanpuYoshikiSelect.Text = "還付申告をおこなう場合、明細書の様式を選択してください。"
        '
        'frmZaiShVR051YoshikiSelect
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoScroll = False
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbKanpuYoshikiSelect)
        Me.Controls.Add(Me.gpbTokuKazeiShiireKbn)
        Me.Controls.Add(Me.gpbShinkokushoFuhyoYoshikiSelect)
        Me.Name = "frmZaiShVR051YoshikiSelect"
        Me.Text = "帳表様式選択"
        Me.Controls.SetChildIndex(Me.gpbShinkokushoFuhyoYoshikiSelect, 0)
        Me.Controls.SetChildIndex(Me.gpbTokuKazeiShiireKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbKanpuYoshikiSelect, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.gpbShinkokushoFuhyoYoshikiSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShinkokushoFuhyoYoshikiSelect.ResumeLayout(False)
        Me.pnlNiwaritokureiKbn.ResumeLayout(False)
        CType(Me.chkNiwaritokureiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlChukiR02April.ResumeLayout(False)
        CType(Me.cboShinkokushoYoshikiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFuhyoYoshiki.ResumeLayout(False)
        CType(Me.gpbKeigenTokureiSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKeigenTokureiSelect.ResumeLayout(False)
        Me.pnlKeigenTokurei5_3Kbn.ResumeLayout(False)
        Me.pnlKeigenTokurei5_2Kbn.ResumeLayout(False)
        Me.pnlKeigenTokurei5_1Kbn.ResumeLayout(False)
        CType(Me.gpbTokuKazeiShiireKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTokuKazeiShiireKbn.ResumeLayout(False)
        CType(Me.gpbKanpuYoshikiSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKanpuYoshikiSelect.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
