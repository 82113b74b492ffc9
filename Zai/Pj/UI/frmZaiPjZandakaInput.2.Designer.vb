Partial Class frmZaiPjZandakaInput
    Inherits Zai.Fw.UI.frmZaiFwFormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance1 As Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager
        Dim sheetToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection
        resources = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiPjZandakaInput))
        Dim sheetToolTipDataCollection2 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection
        appearance1 = New Infragistics.Win.Appearance
        Me.gpbInputStyle = New Framework.UI.JalnorexGroupBox
        Me.optInputStyle1 = New Framework.UI.JalnorexRadioButton
        Me.optInputStyle0 = New Framework.UI.JalnorexRadioButton
        Me.lblShiwakeInputKaishiTsuki = New Framework.UI.JalnorexLabel
        Me.lblMonth = New Framework.UI.JalnorexLabel
        Me.lblShiwakeInputKaishi = New Framework.UI.JalnorexLabel
        Me.gpbInputMethod = New Framework.UI.JalnorexGroupBox
        Me.uclKeikaTsuki = New Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.lblKeikaTsukiTanni = New Framework.UI.JalnorexLabel
        Me.pnlInputTanni = New Framework.UI.JalnorexPanel
        Me.optInputTanni1 = New Framework.UI.JalnorexRadioButton
        Me.optInputTanni0 = New Framework.UI.JalnorexRadioButton
        Me.pnlInputMethod = New Framework.UI.JalnorexPanel
        Me.optInputMethod1 = New Framework.UI.JalnorexRadioButton
        Me.optInputMethod0 = New Framework.UI.JalnorexRadioButton
        Me.pnlCursorIdoSettei = New Framework.UI.JalnorexPanel
        Me.optCursorIdoSettei1 = New Framework.UI.JalnorexRadioButton
        Me.optCursorIdoSettei0 = New Framework.UI.JalnorexRadioButton
        Me.dgdProjectKamokuZandakaTsuki = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtProjectKamokuZandakaTsuki = New Framework.UI.JalnorexSheetEx
        Me.dgdProjectKamokuZandakaRengetsu = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtProjectKamokuZandakaRengetsu = New Framework.UI.JalnorexSheetEx
        Me.uclCursorIdoSettei = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclAtamadashiKamokuCode = New Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.uclAtamadashiKamoku = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclProject = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.lblProjectName = New Framework.UI.JalnorexLabel
        Me.uclProjectCode = New Zai.Fw.UI.ZaiFwBumonIDTextEditor
        CType(Me.gpbInputStyle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInputStyle.SuspendLayout()
        CType(Me.gpbInputMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInputMethod.SuspendLayout()
        Me.pnlInputTanni.SuspendLayout()
        Me.pnlInputMethod.SuspendLayout()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.dgdProjectKamokuZandakaTsuki.SuspendLayout()
        CType(Me.shtProjectKamokuZandakaTsuki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdProjectKamokuZandakaRengetsu.SuspendLayout()
        CType(Me.shtProjectKamokuZandakaRengetsu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F11KeyText = "科目ｺｰﾄﾞへ"
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.TabIndex = 9
        '
        'gpbInputStyle
        '
        Me.gpbInputStyle.Controls.Add(Me.optInputStyle1)
        Me.gpbInputStyle.Controls.Add(Me.optInputStyle0)
        Me.gpbInputStyle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbInputStyle.HeaderAppearance = appearance2
        Me.gpbInputStyle.Location = New System.Drawing.Point(16, 80)
        Me.gpbInputStyle.Name = "gpbInputStyle"
        Me.gpbInputStyle.Size = New System.Drawing.Size(120, 88)
        Me.gpbInputStyle.TabIndex = 1
        Me.gpbInputStyle.Text = "入力形式"
        '
        'optInputStyle1
        '
        Me.optInputStyle1.Location = New System.Drawing.Point(16, 56)
        Me.optInputStyle1.Name = "optInputStyle1"
        Me.optInputStyle1.Size = New System.Drawing.Size(88, 20)
        Me.optInputStyle1.TabIndex = 1
        Me.optInputStyle1.Text = "連月入力"
        '
        'optInputStyle0
        '
        Me.optInputStyle0.Checked = True
        Me.optInputStyle0.Location = New System.Drawing.Point(16, 24)
        Me.optInputStyle0.Name = "optInputStyle0"
        Me.optInputStyle0.Size = New System.Drawing.Size(88, 20)
        Me.optInputStyle0.TabIndex = 0
        Me.optInputStyle0.TabStop = True
        Me.optInputStyle0.Text = "月別入力"
        '
        'lblShiwakeInputKaishiTsuki
        '
        appearance3.TextHAlignAsString = "Right"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblShiwakeInputKaishiTsuki.Appearance = appearance3
        Me.lblShiwakeInputKaishiTsuki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiwakeInputKaishiTsuki.Location = New System.Drawing.Point(561, 135)
        Me.lblShiwakeInputKaishiTsuki.Name = "lblShiwakeInputKaishiTsuki"
        Me.lblShiwakeInputKaishiTsuki.Size = New System.Drawing.Size(24, 20)
        Me.lblShiwakeInputKaishiTsuki.TabIndex = 1
        '
        'lblMonth
        '
        appearance4.TextVAlignAsString = "Middle"
        Me.lblMonth.Appearance = appearance4
        Me.lblMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMonth.Location = New System.Drawing.Point(584, 136)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Size = New System.Drawing.Size(32, 20)
        Me.lblMonth.TabIndex = 3
        Me.lblMonth.Text = "月）"
        '
        'lblShiwakeInputKaishi
        '
        appearance5.TextVAlignAsString = "Middle"
        Me.lblShiwakeInputKaishi.Appearance = appearance5
        Me.lblShiwakeInputKaishi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiwakeInputKaishi.Location = New System.Drawing.Point(472, 136)
        Me.lblShiwakeInputKaishi.Name = "lblShiwakeInputKaishi"
        Me.lblShiwakeInputKaishi.Size = New System.Drawing.Size(104, 20)
        Me.lblShiwakeInputKaishi.TabIndex = 2
        Me.lblShiwakeInputKaishi.Text = "（仕訳開始月："
        '
        'gpbInputMethod
        '
        Me.gpbInputMethod.Controls.Add(Me.uclKeikaTsuki)
        Me.gpbInputMethod.Controls.Add(Me.lblKeikaTsukiTanni)
        Me.gpbInputMethod.Controls.Add(Me.pnlInputTanni)
        Me.gpbInputMethod.Controls.Add(Me.pnlInputMethod)
        Me.gpbInputMethod.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance6.ForeColor = System.Drawing.Color.Blue
        Me.gpbInputMethod.HeaderAppearance = appearance6
        Me.gpbInputMethod.Location = New System.Drawing.Point(144, 80)
        Me.gpbInputMethod.Name = "gpbInputMethod"
        Me.gpbInputMethod.Size = New System.Drawing.Size(296, 88)
        Me.gpbInputMethod.TabIndex = 2
        Me.gpbInputMethod.Text = "入力方法"
        '
        'uclKeikaTsuki
        '
        Me.uclKeikaTsuki.GuideData = Nothing
        Me.uclKeikaTsuki.IsDrawGuideFlg = False
        Me.uclKeikaTsuki.Location = New System.Drawing.Point(168, 56)
        Me.uclKeikaTsuki.Modified = False
        Me.uclKeikaTsuki.Name = "uclKeikaTsuki"
        Me.uclKeikaTsuki.Size = New System.Drawing.Size(24, 20)
        Me.uclKeikaTsuki.TabIndex = 1
        Me.uclKeikaTsuki.Value = Nothing
        Me.uclKeikaTsuki.ZeroValid = True
        '
        'lblKeikaTsukiTanni
        '
        Me.lblKeikaTsukiTanni.Location = New System.Drawing.Point(193, 58)
        Me.lblKeikaTsukiTanni.Name = "lblKeikaTsukiTanni"
        Me.lblKeikaTsukiTanni.Size = New System.Drawing.Size(20, 20)
        Me.lblKeikaTsukiTanni.TabIndex = 3
        Me.lblKeikaTsukiTanni.Text = "月"
        '
        'pnlInputTanni
        '
        Me.pnlInputTanni.Controls.Add(Me.optInputTanni1)
        Me.pnlInputTanni.Controls.Add(Me.optInputTanni0)
        Me.pnlInputTanni.Location = New System.Drawing.Point(224, 24)
        Me.pnlInputTanni.Name = "pnlInputTanni"
        Me.pnlInputTanni.Size = New System.Drawing.Size(64, 56)
        Me.pnlInputTanni.TabIndex = 2
        '
        'optInputTanni1
        '
        Me.optInputTanni1.Checked = True
        Me.optInputTanni1.Location = New System.Drawing.Point(0, 32)
        Me.optInputTanni1.Name = "optInputTanni1"
        Me.optInputTanni1.Size = New System.Drawing.Size(56, 20)
        Me.optInputTanni1.TabIndex = 1
        Me.optInputTanni1.TabStop = True
        Me.optInputTanni1.Text = "残高"
        '
        'optInputTanni0
        '
        Me.optInputTanni0.Location = New System.Drawing.Point(0, 0)
        Me.optInputTanni0.Name = "optInputTanni0"
        Me.optInputTanni0.Size = New System.Drawing.Size(56, 20)
        Me.optInputTanni0.TabIndex = 0
        Me.optInputTanni0.Text = "発生"
        '
        'pnlInputMethod
        '
        Me.pnlInputMethod.Controls.Add(Me.optInputMethod1)
        Me.pnlInputMethod.Controls.Add(Me.optInputMethod0)
        Me.pnlInputMethod.Location = New System.Drawing.Point(16, 24)
        Me.pnlInputMethod.Name = "pnlInputMethod"
        Me.pnlInputMethod.Size = New System.Drawing.Size(160, 56)
        Me.pnlInputMethod.TabIndex = 0
        '
        'optInputMethod1
        '
        Me.optInputMethod1.Location = New System.Drawing.Point(0, 32)
        Me.optInputMethod1.Name = "optInputMethod1"
        Me.optInputMethod1.Size = New System.Drawing.Size(152, 20)
        Me.optInputMethod1.TabIndex = 1
        Me.optInputMethod1.Text = "経過月の残高入力"
        '
        'optInputMethod0
        '
        Me.optInputMethod0.Checked = True
        Me.optInputMethod0.Location = New System.Drawing.Point(0, 0)
        Me.optInputMethod0.Name = "optInputMethod0"
        Me.optInputMethod0.Size = New System.Drawing.Size(120, 20)
        Me.optInputMethod0.TabIndex = 0
        Me.optInputMethod0.TabStop = True
        Me.optInputMethod0.Text = "開始残高入力"
        '
        'pnlCursorIdoSettei
        '
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
        Me.pnlCursorIdoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(720, 176)
        Me.pnlCursorIdoSettei.Name = "pnlCursorIdoSettei"
        Me.pnlCursorIdoSettei.Size = New System.Drawing.Size(168, 20)
        Me.pnlCursorIdoSettei.TabIndex = 4
        Me.pnlCursorIdoSettei.Visible = False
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
        'dgdProjectKamokuZandakaTsuki
        '
        Me.dgdProjectKamokuZandakaTsuki.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdProjectKamokuZandakaTsuki.Controls.Add(Me.shtProjectKamokuZandakaTsuki)
        Me.dgdProjectKamokuZandakaTsuki.KeepHighlighted = False
        Me.dgdProjectKamokuZandakaTsuki.Location = New System.Drawing.Point(16, 200)
        Me.dgdProjectKamokuZandakaTsuki.Name = "dgdProjectKamokuZandakaTsuki"
        Me.dgdProjectKamokuZandakaTsuki.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdProjectKamokuZandakaTsuki.ShowTabs = False
        Me.dgdProjectKamokuZandakaTsuki.Size = New System.Drawing.Size(725, 344)
        Me.dgdProjectKamokuZandakaTsuki.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdProjectKamokuZandakaTsuki.TabIndex = 7
        '
        'shtProjectKamokuZandakaTsuki
        '
        Me.shtProjectKamokuZandakaTsuki.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtProjectKamokuZandakaTsuki.CustomToolTipInfo = sheetToolTipDataCollection1
        Me.shtProjectKamokuZandakaTsuki.Data = CType(resources.GetObject("shtProjectKamokuZandakaTsuki.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtProjectKamokuZandakaTsuki.HelpKind = Framework.Data.FwkConst.SheetHelpKind.Display
        Me.shtProjectKamokuZandakaTsuki.HoldBackColor = System.Drawing.Color.Empty
        Me.shtProjectKamokuZandakaTsuki.HoldForeColor = System.Drawing.Color.Empty
        Me.shtProjectKamokuZandakaTsuki.Location = New System.Drawing.Point(2, 2)
        Me.shtProjectKamokuZandakaTsuki.Name = "shtProjectKamokuZandakaTsuki"
        Me.shtProjectKamokuZandakaTsuki.Size = New System.Drawing.Size(704, 340)
        Me.shtProjectKamokuZandakaTsuki.TabIndex = 7
        Me.shtProjectKamokuZandakaTsuki.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'dgdProjectKamokuZandakaRengetsu
        '
        Me.dgdProjectKamokuZandakaRengetsu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgdProjectKamokuZandakaRengetsu.Controls.Add(Me.shtProjectKamokuZandakaRengetsu)
        Me.dgdProjectKamokuZandakaRengetsu.KeepHighlighted = False
        Me.dgdProjectKamokuZandakaRengetsu.Location = New System.Drawing.Point(16, 200)
        Me.dgdProjectKamokuZandakaRengetsu.Name = "dgdProjectKamokuZandakaRengetsu"
        Me.dgdProjectKamokuZandakaRengetsu.ShowTabs = False
        Me.dgdProjectKamokuZandakaRengetsu.Size = New System.Drawing.Size(877, 340)
        Me.dgdProjectKamokuZandakaRengetsu.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdProjectKamokuZandakaRengetsu.TabIndex = 8
        Me.dgdProjectKamokuZandakaRengetsu.Visible = False
        '
        'shtProjectKamokuZandakaRengetsu
        '
        Me.shtProjectKamokuZandakaRengetsu.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtProjectKamokuZandakaRengetsu.CustomToolTipInfo = sheetToolTipDataCollection2
        Me.shtProjectKamokuZandakaRengetsu.Data = CType(resources.GetObject("shtProjectKamokuZandakaRengetsu.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtProjectKamokuZandakaRengetsu.HelpKind = Framework.Data.FwkConst.SheetHelpKind.Display
        Me.shtProjectKamokuZandakaRengetsu.HoldBackColor = System.Drawing.Color.Empty
        Me.shtProjectKamokuZandakaRengetsu.HoldForeColor = System.Drawing.Color.Empty
        Me.shtProjectKamokuZandakaRengetsu.Location = New System.Drawing.Point(2, 2)
        Me.shtProjectKamokuZandakaRengetsu.Name = "shtProjectKamokuZandakaRengetsu"
        Me.shtProjectKamokuZandakaRengetsu.Size = New System.Drawing.Size(856, 319)
        Me.shtProjectKamokuZandakaRengetsu.TabIndex = 8
        Me.shtProjectKamokuZandakaRengetsu.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'uclCursorIdoSettei
        '
        Me.uclCursorIdoSettei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclCursorIdoSettei.Location = New System.Drawing.Point(568, 176)
        Me.uclCursorIdoSettei.Name = "uclCursorIdoSettei"
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(152, 20)
        Me.uclCursorIdoSettei.TabIndex = 14
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        Me.uclCursorIdoSettei.Visible = False
        '
        'uclAtamadashiKamokuCode
        '
        Me.uclAtamadashiKamokuCode.GuideData = Nothing
        Me.uclAtamadashiKamokuCode.IsUseProjectOnlyFlg = True
        Me.uclAtamadashiKamokuCode.Location = New System.Drawing.Point(112, 176)
        Me.uclAtamadashiKamokuCode.Modified = False
        Me.uclAtamadashiKamokuCode.Name = "uclAtamadashiKamokuCode"
        Me.uclAtamadashiKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.uclAtamadashiKamokuCode.TabIndex = 3
        '
        'uclAtamadashiKamoku
        '
        Me.uclAtamadashiKamoku.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclAtamadashiKamoku.Location = New System.Drawing.Point(16, 176)
        Me.uclAtamadashiKamoku.Name = "uclAtamadashiKamoku"
        Me.uclAtamadashiKamoku.Size = New System.Drawing.Size(84, 20)
        Me.uclAtamadashiKamoku.TabIndex = 62
        Me.uclAtamadashiKamoku.TabStop = False
        Me.uclAtamadashiKamoku.Text = "科目コード"
        '
        'uclProject
        '
        Me.uclProject.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclProject.Location = New System.Drawing.Point(16, 48)
        Me.uclProject.Name = "uclProject"
        Me.uclProject.Size = New System.Drawing.Size(128, 20)
        Me.uclProject.TabIndex = 64
        Me.uclProject.TabStop = False
        Me.uclProject.Text = "プロジェクトコード"
        '
        'lblProjectName
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblProjectName.Appearance = appearance1
        Me.lblProjectName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProjectName.Location = New System.Drawing.Point(200, 48)
        Me.lblProjectName.Name = "lblProjectName"
        Me.lblProjectName.Size = New System.Drawing.Size(240, 20)
        Me.lblProjectName.TabIndex = 65
        '
        'uclProjectCode
        '
        Me.uclProjectCode.BumonLevel = 0
        Me.uclProjectCode.GuideData = Nothing
        Me.uclProjectCode.IsHasseiBumon = False
        Me.uclProjectCode.IsKyotsuhiBumon = False
        Me.uclProjectCode.IsNinniShukeisaki = False
        Me.uclProjectCode.IsProject = True
        Me.uclProjectCode.Location = New System.Drawing.Point(147, 48)
        Me.uclProjectCode.MessageID = "Zai_Err_ProjectCode"
        Me.uclProjectCode.Modified = False
        Me.uclProjectCode.Name = "uclProjectCode"
        Me.uclProjectCode.Size = New System.Drawing.Size(40, 20)
        Me.uclProjectCode.TabIndex = 0
        '
        'frmZaiPjZandakaInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblShiwakeInputKaishiTsuki)
        Me.Controls.Add(Me.uclProjectCode)
        Me.Controls.Add(Me.lblProjectName)
        Me.Controls.Add(Me.uclProject)
        Me.Controls.Add(Me.uclAtamadashiKamoku)
        Me.Controls.Add(Me.uclAtamadashiKamokuCode)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.dgdProjectKamokuZandakaTsuki)
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.Controls.Add(Me.gpbInputMethod)
        Me.Controls.Add(Me.gpbInputStyle)
        Me.Controls.Add(Me.dgdProjectKamokuZandakaRengetsu)
        Me.Controls.Add(Me.lblShiwakeInputKaishi)
        Me.Controls.Add(Me.lblMonth)
        Me.Name = "frmZaiPjZandakaInput"
        Me.Text = "プロジェクト残高登録・訂正"
        Me.UseExclusion = True
        Me.UsePastNoEdit = True
        Me.UseProgress = True
        Me.Controls.SetChildIndex(Me.lblMonth, 0)
        Me.Controls.SetChildIndex(Me.lblShiwakeInputKaishi, 0)
        Me.Controls.SetChildIndex(Me.dgdProjectKamokuZandakaRengetsu, 0)
        Me.Controls.SetChildIndex(Me.gpbInputStyle, 0)
        Me.Controls.SetChildIndex(Me.gpbInputMethod, 0)
        Me.Controls.SetChildIndex(Me.pnlCursorIdoSettei, 0)
        Me.Controls.SetChildIndex(Me.dgdProjectKamokuZandakaTsuki, 0)
        Me.Controls.SetChildIndex(Me.uclCursorIdoSettei, 0)
        Me.Controls.SetChildIndex(Me.uclAtamadashiKamokuCode, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.uclAtamadashiKamoku, 0)
        Me.Controls.SetChildIndex(Me.uclProject, 0)
        Me.Controls.SetChildIndex(Me.lblProjectName, 0)
        Me.Controls.SetChildIndex(Me.uclProjectCode, 0)
        Me.Controls.SetChildIndex(Me.lblShiwakeInputKaishiTsuki, 0)
        CType(Me.gpbInputStyle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInputStyle.ResumeLayout(False)
        CType(Me.gpbInputMethod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInputMethod.ResumeLayout(False)
        Me.pnlInputTanni.ResumeLayout(False)
        Me.pnlInputMethod.ResumeLayout(False)
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.dgdProjectKamokuZandakaTsuki.ResumeLayout(False)
        CType(Me.shtProjectKamokuZandakaTsuki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdProjectKamokuZandakaRengetsu.ResumeLayout(False)
        CType(Me.shtProjectKamokuZandakaRengetsu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
