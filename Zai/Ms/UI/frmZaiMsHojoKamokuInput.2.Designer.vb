Partial Class frmZaiMsHojoKamokuInput
  Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

  'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
  'Microsoft Windows	フォーム デザイナーを使用して変更できます。
  'コード エディターを使って変更しないでください。
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance1 As Infragistics.Win.Appearance
    Dim Appearance4 As Infragistics.Win.Appearance
    Dim Appearance6 As Infragistics.Win.Appearance
    Dim Appearance7 As Infragistics.Win.Appearance
    Dim Appearance8 As Infragistics.Win.Appearance
    Dim resources As System.ComponentModel.ComponentResourceManager
    Dim SheetToolTipDataCollection3 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
    resources = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiMsHojoKamokuInput))
    Dim ZaiFwInvalidKazeiKbnUseSettingData1 As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData = New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData()
    Appearance1 = New Infragistics.Win.Appearance()
    Appearance4 = New Infragistics.Win.Appearance()
    Appearance6 = New Infragistics.Win.Appearance()
    Appearance7 = New Infragistics.Win.Appearance()
    Appearance8 = New Infragistics.Win.Appearance()
    Me.lblKamokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.gpbKanrenSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
    Me.pnlHojoMeisai = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
    Me.uclHojoMeisai = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
    Me.optHojoMeisaiOutput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
    Me.optHojoMeisaiOutput0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
    Me.pnlHojoNameTenkiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
    Me.optHojoNameTenkiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
    Me.optHojoNameTenkiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
    Me.uclHojoNameTenkiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
    Me.pnlHojoShiyoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
    Me.optHojoShiyoKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
    Me.optHojoShiyoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
    Me.uclHojoShiyoKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
    Me.pnlGokeiTenkiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
    Me.optGokeiTenkiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
    Me.optGokeiTenkiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
    Me.uclGokeiTenkiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
    Me.pnlSpaceHojoShiyoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
    Me.optSpaceHojoShiyoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
    Me.optSpaceHojoShiyoKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
    Me.uclSpaceHojoShiyoKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
    Me.dgdHojoKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
    Me.uclKanjoKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
    Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
    Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
    Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
    Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
    Me.uclKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
    Me.guiKazeiKbnGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKazeiKbnGuide()
    Me.uclKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
    Me.lblKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblZeiritsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.uclZeiritsu = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
    Me.lblInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.uclInputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
    Me.lblSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.uclSeikyuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
    Me.gpbKakuchoHojo = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
    Me.btnKakuchoHojo = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
    Me.cboKakuchoHojo = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
    CType(Me.gpbKanrenSettei, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.gpbKanrenSettei.SuspendLayout()
    Me.pnlHojoMeisai.SuspendLayout()
    Me.pnlHojoNameTenkiKbn.SuspendLayout()
    Me.pnlHojoShiyoKbn.SuspendLayout()
    Me.pnlGokeiTenkiKbn.SuspendLayout()
    Me.pnlSpaceHojoShiyoKbn.SuspendLayout()
    CType(Me.dgdHojoKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.pnlCursorIdoSettei.SuspendLayout()
    CType(Me.gpbKakuchoHojo, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.gpbKakuchoHojo.SuspendLayout()
    CType(Me.cboKakuchoHojo, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'uclBaseHeader
    '
    Me.uclBaseHeader.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.uclBaseHeader.IsDisplayBtnTodokede = True
    '
    'staBaseStatusBar
    '
    Me.staBaseStatusBar.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    '
    'uclBaseFunction
    '
    Me.uclBaseFunction.F10KeyText = "確認へ"
    Me.uclBaseFunction.F11Enabled = False
    Me.uclBaseFunction.F2Enabled = False
    Me.uclBaseFunction.F3Enabled = False
    Me.uclBaseFunction.F5Enabled = False
    Me.uclBaseFunction.F6Enabled = False
    Me.uclBaseFunction.F7Enabled = False
    Me.uclBaseFunction.F8Enabled = False
    Me.uclBaseFunction.F9KeyText = "出力指示"
    Me.uclBaseFunction.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.uclBaseFunction.SF10Enabled = False
    Me.uclBaseFunction.SF11Enabled = False
    Me.uclBaseFunction.SF1Enabled = False
    Me.uclBaseFunction.SF2KeyText = SF2Text
    Me.uclBaseFunction.SF3KeyText = SF3Text
    Me.uclBaseFunction.SF5Enabled = False
    Me.uclBaseFunction.SF6KeyText = "明細前進"
    Me.uclBaseFunction.SF7KeyText = "明細後退"
    Me.uclBaseFunction.SF8Enabled = False
    Me.uclBaseFunction.SF9Enabled = False
    '
    'btnBaseAffirmation
    '
    Me.btnBaseAffirmation.MoveShiftEnter = False
    Me.btnBaseAffirmation.TabIndex = 5
    '
    'lblKamokuName
    '
    Appearance38.TextVAlignAsString = "Middle"
    Me.lblKamokuName.Appearance = Appearance38
    Me.lblKamokuName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblKamokuName.Location = New System.Drawing.Point(160, 48)
    Me.lblKamokuName.Name = "lblKamokuName"
    Me.lblKamokuName.Size = New System.Drawing.Size(129, 20)
    Me.lblKamokuName.TabIndex = 7
    '
    'gpbKanrenSettei
    '
    Me.gpbKanrenSettei.Controls.Add(Me.pnlHojoMeisai)
    Me.gpbKanrenSettei.Controls.Add(Me.pnlHojoNameTenkiKbn)
    Me.gpbKanrenSettei.Controls.Add(Me.pnlHojoShiyoKbn)
    Me.gpbKanrenSettei.Controls.Add(Me.pnlGokeiTenkiKbn)
    Me.gpbKanrenSettei.Controls.Add(Me.pnlSpaceHojoShiyoKbn)
    Me.gpbKanrenSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Appearance39.ForeColor = System.Drawing.Color.Blue
    Me.gpbKanrenSettei.HeaderAppearance = Appearance39
    Me.gpbKanrenSettei.Location = New System.Drawing.Point(HyojiKamokuSetKetasu, 74)
    Me.gpbKanrenSettei.Name = "gpbKanrenSettei"
    Me.gpbKanrenSettei.Size = New System.Drawing.Size(546, 138)
    Me.gpbKanrenSettei.TabIndex = 2
    Me.gpbKanrenSettei.Text = "補助関連設定"
    '
    'pnlHojoMeisai
    '
    Me.pnlHojoMeisai.Controls.Add(Me.uclHojoMeisai)
    Me.pnlHojoMeisai.Controls.Add(Me.optHojoMeisaiOutput1)
    Me.pnlHojoMeisai.Controls.Add(Me.optHojoMeisaiOutput0)
    Me.pnlHojoMeisai.Location = New System.Drawing.Point(8, 112)
    Me.pnlHojoMeisai.Name = "pnlHojoMeisai"
    Me.pnlHojoMeisai.Size = New System.Drawing.Size(528, 20)
    Me.pnlHojoMeisai.TabIndex = 5
    Me.pnlHojoMeisai.TabStop = True
    '
    'uclHojoMeisai
    '
    Me.uclHojoMeisai.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.uclHojoMeisai.Location = New System.Drawing.Point(22, 0)
    Me.uclHojoMeisai.Name = "uclHojoMeisai"
    Me.uclHojoMeisai.Size = New System.Drawing.Size(284, 20)
    Me.uclHojoMeisai.TabIndex = 61
    Me.uclHojoMeisai.TabStop = False
    Me.uclHojoMeisai.Text = "消費税管理資料に補助明細を出力しますか？"
    '
    'optHojoMeisaiOutput1
    '
    Me.optHojoMeisaiOutput1.Location = New System.Drawing.Point(432, 0)
    Me.optHojoMeisaiOutput1.Name = "optHojoMeisaiOutput1"
    Me.optHojoMeisaiOutput1.Size = New System.Drawing.Size(86, 20)
    Me.optHojoMeisaiOutput1.TabIndex = 2
    Me.optHojoMeisaiOutput1.Text = "出力する"
    '
    'optHojoMeisaiOutput0
    '
    Me.optHojoMeisaiOutput0.Location = New System.Drawing.Point(320, 0)
    Me.optHojoMeisaiOutput0.Name = "optHojoMeisaiOutput0"
    Me.optHojoMeisaiOutput0.Size = New System.Drawing.Size(104, 20)
    Me.optHojoMeisaiOutput0.TabIndex = 1
    Me.optHojoMeisaiOutput0.Text = "出力しない"
    '
    'pnlHojoNameTenkiKbn
    '
    Me.pnlHojoNameTenkiKbn.Controls.Add(Me.optHojoNameTenkiKbn1)
    Me.pnlHojoNameTenkiKbn.Controls.Add(Me.optHojoNameTenkiKbn0)
    Me.pnlHojoNameTenkiKbn.Controls.Add(Me.uclHojoNameTenkiKbn)
    Me.pnlHojoNameTenkiKbn.Location = New System.Drawing.Point(8, 88)
    Me.pnlHojoNameTenkiKbn.Name = "pnlHojoNameTenkiKbn"
    Me.pnlHojoNameTenkiKbn.Size = New System.Drawing.Size(528, 20)
    Me.pnlHojoNameTenkiKbn.TabIndex = 4
    Me.pnlHojoNameTenkiKbn.TabStop = True
    '
    'optHojoNameTenkiKbn1
    '
    Me.optHojoNameTenkiKbn1.Location = New System.Drawing.Point(432, 0)
    Me.optHojoNameTenkiKbn1.Name = "optHojoNameTenkiKbn1"
    Me.optHojoNameTenkiKbn1.Size = New System.Drawing.Size(86, 20)
    Me.optHojoNameTenkiKbn1.TabIndex = 2
    Me.optHojoNameTenkiKbn1.Text = "転記する"
    '
    'optHojoNameTenkiKbn0
    '
    Me.optHojoNameTenkiKbn0.Location = New System.Drawing.Point(320, 0)
    Me.optHojoNameTenkiKbn0.Name = "optHojoNameTenkiKbn0"
    Me.optHojoNameTenkiKbn0.Size = New System.Drawing.Size(104, 20)
    Me.optHojoNameTenkiKbn0.TabIndex = 1
    Me.optHojoNameTenkiKbn0.Text = "転記しない"
    '
    'uclHojoNameTenkiKbn
    '
    Me.uclHojoNameTenkiKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.uclHojoNameTenkiKbn.Location = New System.Drawing.Point(22, 0)
    Me.uclHojoNameTenkiKbn.Name = "uclHojoNameTenkiKbn"
    Me.uclHojoNameTenkiKbn.Size = New System.Drawing.Size(284, 20)
    Me.uclHojoNameTenkiKbn.TabIndex = 61
    Me.uclHojoNameTenkiKbn.TabStop = False
    Me.uclHojoNameTenkiKbn.Text = "補助科目名称を摘要欄に転記しますか？"
    '
    'pnlHojoShiyoKbn
    '
    Me.pnlHojoShiyoKbn.Controls.Add(Me.optHojoShiyoKbn0)
    Me.pnlHojoShiyoKbn.Controls.Add(Me.optHojoShiyoKbn1)
    Me.pnlHojoShiyoKbn.Controls.Add(Me.uclHojoShiyoKbn)
    Me.pnlHojoShiyoKbn.Location = New System.Drawing.Point(8, 16)
    Me.pnlHojoShiyoKbn.Name = "pnlHojoShiyoKbn"
    Me.pnlHojoShiyoKbn.Size = New System.Drawing.Size(528, 20)
    Me.pnlHojoShiyoKbn.TabIndex = 1
    Me.pnlHojoShiyoKbn.TabStop = True
    '
    'optHojoShiyoKbn0
    '
    Me.optHojoShiyoKbn0.Location = New System.Drawing.Point(320, 0)
    Me.optHojoShiyoKbn0.Name = "optHojoShiyoKbn0"
    Me.optHojoShiyoKbn0.Size = New System.Drawing.Size(104, 20)
    Me.optHojoShiyoKbn0.TabIndex = 1
    Me.optHojoShiyoKbn0.Text = "使用しない"
    '
    'optHojoShiyoKbn1
    '
    Me.optHojoShiyoKbn1.Location = New System.Drawing.Point(432, 0)
    Me.optHojoShiyoKbn1.Name = "optHojoShiyoKbn1"
    Me.optHojoShiyoKbn1.Size = New System.Drawing.Size(86, 20)
    Me.optHojoShiyoKbn1.TabIndex = 2
    Me.optHojoShiyoKbn1.Text = "使用する"
    '
    'uclHojoShiyoKbn
    '
    Me.uclHojoShiyoKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.uclHojoShiyoKbn.Location = New System.Drawing.Point(22, 0)
    Me.uclHojoShiyoKbn.Name = "uclHojoShiyoKbn"
    Me.uclHojoShiyoKbn.Size = New System.Drawing.Size(284, 20)
    Me.uclHojoShiyoKbn.TabIndex = 61
    Me.uclHojoShiyoKbn.TabStop = False
    Me.uclHojoShiyoKbn.Text = "補助を使用しますか？"
    '
    'pnlGokeiTenkiKbn
    '
    Me.pnlGokeiTenkiKbn.Controls.Add(Me.optGokeiTenkiKbn1)
    Me.pnlGokeiTenkiKbn.Controls.Add(Me.optGokeiTenkiKbn0)
    Me.pnlGokeiTenkiKbn.Controls.Add(Me.uclGokeiTenkiKbn)
    Me.pnlGokeiTenkiKbn.Location = New System.Drawing.Point(8, 64)
    Me.pnlGokeiTenkiKbn.Name = "pnlGokeiTenkiKbn"
    Me.pnlGokeiTenkiKbn.Size = New System.Drawing.Size(528, 20)
    Me.pnlGokeiTenkiKbn.TabIndex = 3
    Me.pnlGokeiTenkiKbn.TabStop = True
    '
    'optGokeiTenkiKbn1
    '
    Me.optGokeiTenkiKbn1.Location = New System.Drawing.Point(432, 0)
    Me.optGokeiTenkiKbn1.Name = "optGokeiTenkiKbn1"
    Me.optGokeiTenkiKbn1.Size = New System.Drawing.Size(86, 20)
    Me.optGokeiTenkiKbn1.TabIndex = 2
    Me.optGokeiTenkiKbn1.Text = "する"
    '
    'optGokeiTenkiKbn0
    '
    Me.optGokeiTenkiKbn0.Location = New System.Drawing.Point(320, 0)
    Me.optGokeiTenkiKbn0.Name = "optGokeiTenkiKbn0"
    Me.optGokeiTenkiKbn0.Size = New System.Drawing.Size(104, 20)
    Me.optGokeiTenkiKbn0.TabIndex = 1
    Me.optGokeiTenkiKbn0.Text = "しない"
    '
    'uclGokeiTenkiKbn
    '
    Me.uclGokeiTenkiKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.uclGokeiTenkiKbn.Location = New System.Drawing.Point(22, 0)
    Me.uclGokeiTenkiKbn.Name = "uclGokeiTenkiKbn"
    Me.uclGokeiTenkiKbn.Size = New System.Drawing.Size(284, 20)
    Me.uclGokeiTenkiKbn.TabIndex = 61
    Me.uclGokeiTenkiKbn.TabStop = False
    Me.uclGokeiTenkiKbn.Text = "総勘定元帳は合計転記しますか？"
    '
    'pnlSpaceHojoShiyoKbn
    '
    Me.pnlSpaceHojoShiyoKbn.Controls.Add(Me.optSpaceHojoShiyoKbn1)
    Me.pnlSpaceHojoShiyoKbn.Controls.Add(Me.optSpaceHojoShiyoKbn0)
    Me.pnlSpaceHojoShiyoKbn.Controls.Add(Me.uclSpaceHojoShiyoKbn)
    Me.pnlSpaceHojoShiyoKbn.Location = New System.Drawing.Point(8, 40)
    Me.pnlSpaceHojoShiyoKbn.Name = "pnlSpaceHojoShiyoKbn"
    Me.pnlSpaceHojoShiyoKbn.Size = New System.Drawing.Size(528, 20)
    Me.pnlSpaceHojoShiyoKbn.TabIndex = 2
    Me.pnlSpaceHojoShiyoKbn.TabStop = True
    '
    'optSpaceHojoShiyoKbn1
    '
    Me.optSpaceHojoShiyoKbn1.Location = New System.Drawing.Point(432, 0)
    Me.optSpaceHojoShiyoKbn1.Name = "optSpaceHojoShiyoKbn1"
    Me.optSpaceHojoShiyoKbn1.Size = New System.Drawing.Size(86, 20)
    Me.optSpaceHojoShiyoKbn1.TabIndex = 2
    Me.optSpaceHojoShiyoKbn1.Text = "使用する"
    '
    'optSpaceHojoShiyoKbn0
    '
    Me.optSpaceHojoShiyoKbn0.Location = New System.Drawing.Point(320, 0)
    Me.optSpaceHojoShiyoKbn0.Name = "optSpaceHojoShiyoKbn0"
    Me.optSpaceHojoShiyoKbn0.Size = New System.Drawing.Size(104, 20)
    Me.optSpaceHojoShiyoKbn0.TabIndex = 1
    Me.optSpaceHojoShiyoKbn0.Text = "使用しない"
    '
    'uclSpaceHojoShiyoKbn
    '
    Me.uclSpaceHojoShiyoKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.uclSpaceHojoShiyoKbn.Location = New System.Drawing.Point(22, 0)
    Me.uclSpaceHojoShiyoKbn.Name = "uclSpaceHojoShiyoKbn"
    Me.uclSpaceHojoShiyoKbn.Size = New System.Drawing.Size(284, 20)
    Me.uclSpaceHojoShiyoKbn.TabIndex = 61
    Me.uclSpaceHojoShiyoKbn.TabStop = False
    Me.uclSpaceHojoShiyoKbn.Text = "空白の補助を使用しますか？"
    '
    'dgdHojoKamoku
    '
    Me.dgdHojoKamoku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
          Or System.Windows.Forms.AnchorStyles.Left) _
          Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    Me.dgdHojoKamoku.ColumnHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
    Me.dgdHojoKamoku.ColumnHeaders.Highlight = False
    Me.dgdHojoKamoku.CustomToolTipInfo = SheetToolTipDataCollection3
    Me.dgdHojoKamoku.Data = CType(resources.GetObject("dgdHojoKamoku.Data"), GrapeCity.Win.ElTabelle.TemplateData)
    Me.dgdHojoKamoku.EditType = CType(1, GrapeCity.Win.ElTabelle.EditType)
    Me.dgdHojoKamoku.ExitOnArrows = True
    Me.dgdHojoKamoku.FreezeColumns = 2
    Me.dgdHojoKamoku.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.旧版
    Me.dgdHojoKamoku.KeepHighlighted = False
    Me.dgdHojoKamoku.Location = New System.Drawing.Point(7, 218)
    Me.dgdHojoKamoku.MaximumSize = New System.Drawing.Size(1124, 999999)
    Me.dgdHojoKamoku.MaxMRows = 15
    Me.dgdHojoKamoku.MinimumSize = New System.Drawing.Size(997, 341)
    Me.dgdHojoKamoku.Name = "dgdHojoKamoku"
    Me.dgdHojoKamoku.RowFooters.MaxMFooters = 15
    Me.dgdHojoKamoku.RowHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
    Me.dgdHojoKamoku.RowHeaders.Highlight = False
    Me.dgdHojoKamoku.RowHeaders.MaxMHeaders = 15
    Me.dgdHojoKamoku.SelectableArea = CType(2, GrapeCity.Win.ElTabelle.SelectableArea)
    Me.dgdHojoKamoku.Size = New System.Drawing.Size(997, 341)
    Me.dgdHojoKamoku.TabIndex = 4
    Me.dgdHojoKamoku.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
    '
    'uclKanjoKamokuCode
    '
    Me.uclKanjoKamokuCode.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.uclKanjoKamokuCode.Location = New System.Drawing.Point(HyojiKamokuSetKetasu, 48)
    Me.uclKanjoKamokuCode.Name = "uclKanjoKamokuCode"
    Me.uclKanjoKamokuCode.Size = New System.Drawing.Size(88, 20)
    Me.uclKanjoKamokuCode.TabIndex = 61
    Me.uclKanjoKamokuCode.TabStop = False
    Me.uclKanjoKamokuCode.Text = "科目コード"
    '
    'uclCursorIdoSettei
    '
    Me.uclCursorIdoSettei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.uclCursorIdoSettei.Location = New System.Drawing.Point(637, 193)
    Me.uclCursorIdoSettei.Name = "uclCursorIdoSettei"
    Me.uclCursorIdoSettei.Size = New System.Drawing.Size(140, 20)
    Me.uclCursorIdoSettei.TabIndex = 62
    Me.uclCursorIdoSettei.TabStop = False
    Me.uclCursorIdoSettei.Text = "カーソル移動設定"
    '
    'pnlCursorIdoSettei
    '
    Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
    Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
    Me.pnlCursorIdoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(781, 193)
    Me.pnlCursorIdoSettei.Name = "pnlCursorIdoSettei"
    Me.pnlCursorIdoSettei.Size = New System.Drawing.Size(170, 20)
    Me.pnlCursorIdoSettei.TabIndex = 3
    '
    'optCursorIdoSettei1
    '
    Me.optCursorIdoSettei1.Location = New System.Drawing.Point(88, 0)
    Me.optCursorIdoSettei1.Name = "optCursorIdoSettei1"
    Me.optCursorIdoSettei1.Size = New System.Drawing.Size(72, 20)
    Me.optCursorIdoSettei1.TabIndex = 1
    Me.optCursorIdoSettei1.Text = "縦移動"
    '
    'optCursorIdoSettei0
    '
    Me.optCursorIdoSettei0.Checked = True
    Me.optCursorIdoSettei0.Location = New System.Drawing.Point(8, 0)
    Me.optCursorIdoSettei0.Name = "optCursorIdoSettei0"
    Me.optCursorIdoSettei0.Size = New System.Drawing.Size(72, 20)
    Me.optCursorIdoSettei0.TabIndex = 0
    Me.optCursorIdoSettei0.TabStop = True
    Me.optCursorIdoSettei0.Text = "横移動"
    '
    'uclKamokuCode
    '
    Me.uclKamokuCode.GuideData = Nothing
    Me.uclKamokuCode.Location = New System.Drawing.Point(112, 48)
    Me.uclKamokuCode.Modified = False
    Me.uclKamokuCode.Name = "uclKamokuCode"
    Me.uclKamokuCode.Size = New System.Drawing.Size(40, 20)
    Me.uclKamokuCode.TabIndex = 0
    '
    'guiKazeiKbnGuide
    '
    Me.guiKazeiKbnGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.guiKazeiKbnGuide.GuideData = Nothing
    Me.guiKazeiKbnGuide.GuideFormType = Nothing
    Me.guiKazeiKbnGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.Auto
    Me.guiKazeiKbnGuide.GuidePositionID = Nothing
    Me.guiKazeiKbnGuide.GuideSize = New System.Drawing.Size(304, 400)
    Me.guiKazeiKbnGuide.GuideType = "2"
    ZaiFwInvalidKazeiKbnUseSettingData1.Code = CType(0, Long)
    ZaiFwInvalidKazeiKbnUseSettingData1.IsUseVer27_0 = False
    ZaiFwInvalidKazeiKbnUseSettingData1.IsUseVer27_2 = False
    ZaiFwInvalidKazeiKbnUseSettingData1.Message = Nothing
    Me.guiKazeiKbnGuide.IsInvalidKazeiKbnUse = ZaiFwInvalidKazeiKbnUseSettingData1
    Me.guiKazeiKbnGuide.KazeiType = Nothing
    Me.guiKazeiKbnGuide.KiKbn = Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.KiKbn.Zennen
    Me.guiKazeiKbnGuide.ParentForm = Me
    Me.guiKazeiKbnGuide.TargetMRowSheet = Me.dgdHojoKamoku
    Me.guiKazeiKbnGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(CType(0, Short), CType(0, Short), CType(0, Short))
    Me.guiKazeiKbnGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
    Me.guiKazeiKbnGuide.UserContext = Nothing
    '
    'uclKazeiKbn
    '
    Me.uclKazeiKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.uclKazeiKbn.Location = New System.Drawing.Point(312, 48)
    Me.uclKazeiKbn.Name = "uclKazeiKbn"
    Me.uclKazeiKbn.Size = New System.Drawing.Size(88, 20)
    Me.uclKazeiKbn.TabIndex = 63
    Me.uclKazeiKbn.TabStop = False
    Me.uclKazeiKbn.Text = "課税区分"
    '
    'lblKazeiKbn
    '
    Appearance1.TextVAlignAsString = "Middle"
    Me.lblKazeiKbn.Appearance = Appearance1
    Me.lblKazeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblKazeiKbn.Location = New System.Drawing.Point(408, 48)
    Me.lblKazeiKbn.Name = "lblKazeiKbn"
    Me.lblKazeiKbn.Size = New System.Drawing.Size(56, 20)
    Me.lblKazeiKbn.TabIndex = 64
    '
    'lblZeiritsu
    '
    Appearance4.TextVAlignAsString = "Middle"
    Me.lblZeiritsu.Appearance = Appearance4
    Me.lblZeiritsu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblZeiritsu.Location = New System.Drawing.Point(568, 48)
    Me.lblZeiritsu.Name = "lblZeiritsu"
    Me.lblZeiritsu.Size = New System.Drawing.Size(68, 20)
    Me.lblZeiritsu.TabIndex = 66
    '
    'uclZeiritsu
    '
    Me.uclZeiritsu.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.uclZeiritsu.Location = New System.Drawing.Point(472, 48)
    Me.uclZeiritsu.Name = "uclZeiritsu"
    Me.uclZeiritsu.Size = New System.Drawing.Size(88, 20)
    Me.uclZeiritsu.TabIndex = 65
    Me.uclZeiritsu.TabStop = False
    Me.uclZeiritsu.Text = "税率区分"
    '
    'lblInputKbn
    '
    Appearance6.TextVAlignAsString = "Middle"
    Me.lblInputKbn.Appearance = Appearance6
    Me.lblInputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblInputKbn.Location = New System.Drawing.Point(740, 48)
    Me.lblInputKbn.Name = "lblInputKbn"
    Me.lblInputKbn.Size = New System.Drawing.Size(56, 20)
    Me.lblInputKbn.TabIndex = 68
    '
    'uclInputKbn
    '
    Me.uclInputKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.uclInputKbn.Location = New System.Drawing.Point(644, 48)
    Me.uclInputKbn.Name = "uclInputKbn"
    Me.uclInputKbn.Size = New System.Drawing.Size(88, 20)
    Me.uclInputKbn.TabIndex = 67
    Me.uclInputKbn.TabStop = False
    Me.uclInputKbn.Text = "入力区分"
    '
    'lblSeikyuKbn
    '
    Appearance7.TextVAlignAsString = "Middle"
    Me.lblSeikyuKbn.Appearance = Appearance7
    Me.lblSeikyuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblSeikyuKbn.Location = New System.Drawing.Point(900, 48)
    Me.lblSeikyuKbn.Name = "lblSeikyuKbn"
    Me.lblSeikyuKbn.Size = New System.Drawing.Size(56, 20)
    Me.lblSeikyuKbn.TabIndex = 70
    '
    'uclSeikyuKbn
    '
    Me.uclSeikyuKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.uclSeikyuKbn.Location = New System.Drawing.Point(804, 48)
    Me.uclSeikyuKbn.Name = "uclSeikyuKbn"
    Me.uclSeikyuKbn.Size = New System.Drawing.Size(88, 20)
    Me.uclSeikyuKbn.TabIndex = 69
    Me.uclSeikyuKbn.TabStop = False
    Me.uclSeikyuKbn.Text = "請求区分"
    '
    'gpbKakuchoHojo
    '
    Me.gpbKakuchoHojo.Controls.Add(Me.btnKakuchoHojo)
    Me.gpbKakuchoHojo.Controls.Add(Me.cboKakuchoHojo)
    Me.gpbKakuchoHojo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Appearance8.ForeColor = System.Drawing.Color.Blue
    Me.gpbKakuchoHojo.HeaderAppearance = Appearance8
    Me.gpbKakuchoHojo.Location = New System.Drawing.Point(579, 74)
    Me.gpbKakuchoHojo.Name = "gpbKakuchoHojo"
    Me.gpbKakuchoHojo.Size = New System.Drawing.Size(389, 54)
    Me.gpbKakuchoHojo.TabIndex = 3
    Me.gpbKakuchoHojo.Text = "拡張補助情報の登録"
    '
    'btnKakuchoHojo
    '
    Me.btnKakuchoHojo.BackColorInternal = System.Drawing.SystemColors.ControlLight
    Me.btnKakuchoHojo.ExecuteEnterClick = False
    Me.btnKakuchoHojo.Location = New System.Drawing.Point(288, 18)
    Me.btnKakuchoHojo.MoveShiftEnter = True
    Me.btnKakuchoHojo.Name = "btnKakuchoHojo"
    Me.btnKakuchoHojo.Size = New System.Drawing.Size(88, 22)
    Me.btnKakuchoHojo.TabIndex = 1
    Me.btnKakuchoHojo.Text = "拡張補助"
    Me.btnKakuchoHojo.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
    '
    'cboKakuchoHojo
    '
    Me.cboKakuchoHojo.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
    Me.cboKakuchoHojo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboKakuchoHojo.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cboKakuchoHojo.Location = New System.Drawing.Point(HyojiKamokuSetKetasu, 24)
    Me.cboKakuchoHojo.Name = "cboKakuchoHojo"
    Me.cboKakuchoHojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
    Me.cboKakuchoHojo.Size = New System.Drawing.Size(264, 20)
    Me.cboKakuchoHojo.TabIndex = 0
    Me.cboKakuchoHojo.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
    Me.cboKakuchoHojo.Value = ""
    '
    'frmZaiMsHojoKamokuInput
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
    Me.ClientSize = New System.Drawing.Size(1016, 696)
    Me.Controls.Add(Me.gpbKakuchoHojo)
    Me.Controls.Add(Me.lblSeikyuKbn)
    Me.Controls.Add(Me.uclSeikyuKbn)
    Me.Controls.Add(Me.lblInputKbn)
    Me.Controls.Add(Me.uclInputKbn)
    Me.Controls.Add(Me.lblZeiritsu)
    Me.Controls.Add(Me.uclZeiritsu)
    Me.Controls.Add(Me.lblKazeiKbn)
    Me.Controls.Add(Me.uclKazeiKbn)
    Me.Controls.Add(Me.uclKamokuCode)
    Me.Controls.Add(Me.pnlCursorIdoSettei)
    Me.Controls.Add(Me.uclCursorIdoSettei)
    Me.Controls.Add(Me.uclKanjoKamokuCode)
    Me.Controls.Add(Me.dgdHojoKamoku)
    Me.Controls.Add(Me.gpbKanrenSettei)
    Me.Controls.Add(Me.lblKamokuName)
    Me.Name = "frmZaiMsHojoKamokuInput"
    Me.Text = "補助科目情報登録・訂正"
    Me.UsePastNoEdit = True
    Me.Controls.SetChildIndex(Me.lblKamokuName, 0)
    Me.Controls.SetChildIndex(Me.gpbKanrenSettei, 0)
    Me.Controls.SetChildIndex(Me.dgdHojoKamoku, 0)
    Me.Controls.SetChildIndex(Me.uclKanjoKamokuCode, 0)
    Me.Controls.SetChildIndex(Me.uclCursorIdoSettei, 0)
    Me.Controls.SetChildIndex(Me.pnlCursorIdoSettei, 0)
    Me.Controls.SetChildIndex(Me.uclKamokuCode, 0)
    Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
    Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
    Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
    Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
    Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
    Me.Controls.SetChildIndex(Me.uclKazeiKbn, 0)
    Me.Controls.SetChildIndex(Me.lblKazeiKbn, 0)
    Me.Controls.SetChildIndex(Me.uclZeiritsu, 0)
    Me.Controls.SetChildIndex(Me.lblZeiritsu, 0)
    Me.Controls.SetChildIndex(Me.uclInputKbn, 0)
    Me.Controls.SetChildIndex(Me.lblInputKbn, 0)
    Me.Controls.SetChildIndex(Me.uclSeikyuKbn, 0)
    Me.Controls.SetChildIndex(Me.lblSeikyuKbn, 0)
    Me.Controls.SetChildIndex(Me.gpbKakuchoHojo, 0)
    CType(Me.gpbKanrenSettei, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gpbKanrenSettei.ResumeLayout(False)
    Me.pnlHojoMeisai.ResumeLayout(False)
    Me.pnlHojoNameTenkiKbn.ResumeLayout(False)
    Me.pnlHojoShiyoKbn.ResumeLayout(False)
    Me.pnlGokeiTenkiKbn.ResumeLayout(False)
    Me.pnlSpaceHojoShiyoKbn.ResumeLayout(False)
    CType(Me.dgdHojoKamoku, System.ComponentModel.ISupportInitialize).EndInit()
    Me.pnlCursorIdoSettei.ResumeLayout(False)
    CType(Me.gpbKakuchoHojo, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gpbKakuchoHojo.ResumeLayout(False)
    CType(Me.cboKakuchoHojo, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub

End Class
