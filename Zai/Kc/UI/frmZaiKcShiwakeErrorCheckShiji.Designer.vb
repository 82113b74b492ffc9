Partial Class frmZaiKcShiwakeErrorCheckShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiKcShiwakeErrorCheckShiji))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.btnDown = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.btnUp = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.dgdSearchPattern = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtSearchPattern = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.gpbSearchPattern = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.pnlCheckKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtToCheckKikanDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFromCheckKikanMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblFromCheckKikanMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFromCheckKikanDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFromToCheckKikanDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblToCheckKikanMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtToCheckKikanMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblToCheckKikanDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclCheckKikan = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.txtFromCheckKikanDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.pnlOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.dgdSearchPattern.SuspendLayout()
        CType(Me.shtSearchPattern, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbSearchPattern, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSearchPattern.SuspendLayout()
        Me.pnlCheckKikan.SuspendLayout()
        CType(Me.txtToCheckKikanDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromCheckKikanMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToCheckKikanMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromCheckKikanDay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOutputKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "開始"
        Me.uclBaseFunction.F2KeyText = "上移動"
        Me.uclBaseFunction.F3KeyText = "下移動"
        Me.uclBaseFunction.F6KeyText = "行追加"
        Me.uclBaseFunction.F7KeyText = "行挿入"
        Me.uclBaseFunction.F8KeyText = "行削除"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        Me.uclBaseFunction.SF8KeyText = "行複写"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Enabled = False
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'btnDown
        '
        Me.btnDown.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnDown.Location = New System.Drawing.Point(530, 223)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(70, 30)
        Me.btnDown.TabIndex = 14
        Me.btnDown.Text = "↓"
        Me.btnDown.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnUp
        '
        Me.btnUp.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnUp.Location = New System.Drawing.Point(530, 175)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(70, 30)
        Me.btnUp.TabIndex = 13
        Me.btnUp.Text = "↑"
        Me.btnUp.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'dgdSearchPattern
        '
        Me.dgdSearchPattern.Controls.Add(Me.shtSearchPattern)
        Me.dgdSearchPattern.Location = New System.Drawing.Point(16, 24)
        Me.dgdSearchPattern.Name = "dgdSearchPattern"
        Me.dgdSearchPattern.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdSearchPattern.ShowTabs = False
        Me.dgdSearchPattern.Size = New System.Drawing.Size(497, 382)
        Me.dgdSearchPattern.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdSearchPattern.TabIndex = 0
        Me.dgdSearchPattern.TabStyle = CType(4, GrapeCity.Win.ElTabelle.TabStyle)
        '
        'shtSearchPattern
        '
        Me.shtSearchPattern.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtSearchPattern.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtSearchPattern.Data = CType(resources.GetObject("shtSearchPattern.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtSearchPattern.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.ShiwakeErrorCheckKensakuPattern
        Me.shtSearchPattern.HoldBackColor = System.Drawing.Color.Empty
        Me.shtSearchPattern.HoldForeColor = System.Drawing.Color.Empty
        Me.shtSearchPattern.Location = New System.Drawing.Point(2, 2)
        Me.shtSearchPattern.Name = "shtSearchPattern"
        Me.shtSearchPattern.Size = New System.Drawing.Size(476, 378)
        Me.shtSearchPattern.TabIndex = 0
        Me.shtSearchPattern.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'gpbSearchPattern
        '
        Me.gpbSearchPattern.Controls.Add(Me.btnUp)
        Me.gpbSearchPattern.Controls.Add(Me.btnDown)
        Me.gpbSearchPattern.Controls.Add(Me.dgdSearchPattern)
        Me.gpbSearchPattern.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbSearchPattern.HeaderAppearance = Appearance1
        Me.gpbSearchPattern.Location = New System.Drawing.Point(16, 126)
        Me.gpbSearchPattern.Name = "gpbSearchPattern"
        Me.gpbSearchPattern.Size = New System.Drawing.Size(619, 428)
        Me.gpbSearchPattern.TabIndex = 79
        Me.gpbSearchPattern.Text = "検索パターン"
        '
        'pnlCheckKikan
        '
        Me.pnlCheckKikan.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlCheckKikan.Controls.Add(Me.txtToCheckKikanDay)
        Me.pnlCheckKikan.Controls.Add(Me.txtFromCheckKikanMonth)
        Me.pnlCheckKikan.Controls.Add(Me.lblFromCheckKikanMonth)
        Me.pnlCheckKikan.Controls.Add(Me.lblFromCheckKikanDay)
        Me.pnlCheckKikan.Controls.Add(Me.lblFromToCheckKikanDate)
        Me.pnlCheckKikan.Controls.Add(Me.lblToCheckKikanMonth)
        Me.pnlCheckKikan.Controls.Add(Me.txtToCheckKikanMonth)
        Me.pnlCheckKikan.Controls.Add(Me.lblToCheckKikanDay)
        Me.pnlCheckKikan.Controls.Add(Me.uclCheckKikan)
        Me.pnlCheckKikan.Controls.Add(Me.txtFromCheckKikanDay)
        Me.pnlCheckKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCheckKikan.Location = New System.Drawing.Point(16, 82)
        Me.pnlCheckKikan.Name = "pnlCheckKikan"
        Me.pnlCheckKikan.Size = New System.Drawing.Size(480, 28)
        Me.pnlCheckKikan.TabIndex = 81
        '
        'txtToCheckKikanDay
        '
        Me.txtToCheckKikanDay.CalculateValue = CType(0, Decimal)
        Me.txtToCheckKikanDay.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtToCheckKikanDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToCheckKikanDay.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToCheckKikanDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToCheckKikanDay.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToCheckKikanDay.Location = New System.Drawing.Point(332, 4)
        Me.txtToCheckKikanDay.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtToCheckKikanDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToCheckKikanDay.Name = "txtToCheckKikanDay"
        Me.txtToCheckKikanDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtToCheckKikanDay.Size = New System.Drawing.Size(24, GridHeight)
        Me.txtToCheckKikanDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToCheckKikanDay.TabIndex = 86
        Me.txtToCheckKikanDay.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtToCheckKikanDay.Value = Nothing
        '
        'txtFromCheckKikanMonth
        '
        Me.txtFromCheckKikanMonth.CalculateValue = CType(0, Decimal)
        Me.txtFromCheckKikanMonth.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFromCheckKikanMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromCheckKikanMonth.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFromCheckKikanMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromCheckKikanMonth.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromCheckKikanMonth.Location = New System.Drawing.Point(132, 4)
        Me.txtFromCheckKikanMonth.MaxValue = New Decimal(New Integer() {13, 0, 0, 0})
        Me.txtFromCheckKikanMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromCheckKikanMonth.Name = "txtFromCheckKikanMonth"
        Me.txtFromCheckKikanMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFromCheckKikanMonth.Size = New System.Drawing.Size(24, GridHeight)
        Me.txtFromCheckKikanMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFromCheckKikanMonth.TabIndex = 79
        Me.txtFromCheckKikanMonth.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFromCheckKikanMonth.Value = Nothing
        '
        'lblFromCheckKikanMonth
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFromCheckKikanMonth.Appearance = Appearance3
        Me.lblFromCheckKikanMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblFromCheckKikanMonth.Location = New System.Drawing.Point(164, 4)
        Me.lblFromCheckKikanMonth.Name = "lblFromCheckKikanMonth"
        Me.lblFromCheckKikanMonth.Size = New System.Drawing.Size(24, GridHeight)
        Me.lblFromCheckKikanMonth.TabIndex = 80
        Me.lblFromCheckKikanMonth.Text = "月"
        '
        'lblFromCheckKikanDay
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblFromCheckKikanDay.Appearance = Appearance4
        Me.lblFromCheckKikanDay.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblFromCheckKikanDay.Location = New System.Drawing.Point(212, 4)
        Me.lblFromCheckKikanDay.Name = "lblFromCheckKikanDay"
        Me.lblFromCheckKikanDay.Size = New System.Drawing.Size(24, GridHeight)
        Me.lblFromCheckKikanDay.TabIndex = 82
        Me.lblFromCheckKikanDay.Text = "日"
        '
        'lblFromToCheckKikanDate
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblFromToCheckKikanDate.Appearance = Appearance5
        Me.lblFromToCheckKikanDate.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblFromToCheckKikanDate.Location = New System.Drawing.Point(244, 4)
        Me.lblFromToCheckKikanDate.Name = "lblFromToCheckKikanDate"
        Me.lblFromToCheckKikanDate.Size = New System.Drawing.Size(24, GridHeight)
        Me.lblFromToCheckKikanDate.TabIndex = 83
        Me.lblFromToCheckKikanDate.Text = "～"
        '
        'lblToCheckKikanMonth
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblToCheckKikanMonth.Appearance = Appearance6
        Me.lblToCheckKikanMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblToCheckKikanMonth.Location = New System.Drawing.Point(308, 4)
        Me.lblToCheckKikanMonth.Name = "lblToCheckKikanMonth"
        Me.lblToCheckKikanMonth.Size = New System.Drawing.Size(24, GridHeight)
        Me.lblToCheckKikanMonth.TabIndex = 85
        Me.lblToCheckKikanMonth.Text = "月"
        '
        'txtToCheckKikanMonth
        '
        Me.txtToCheckKikanMonth.CalculateValue = CType(0, Decimal)
        Me.txtToCheckKikanMonth.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtToCheckKikanMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToCheckKikanMonth.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToCheckKikanMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToCheckKikanMonth.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToCheckKikanMonth.Location = New System.Drawing.Point(276, 4)
        Me.txtToCheckKikanMonth.MaxValue = New Decimal(New Integer() {13, 0, 0, 0})
        Me.txtToCheckKikanMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToCheckKikanMonth.Name = "txtToCheckKikanMonth"
        Me.txtToCheckKikanMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtToCheckKikanMonth.Size = New System.Drawing.Size(24, GridHeight)
        Me.txtToCheckKikanMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToCheckKikanMonth.TabIndex = 84
        Me.txtToCheckKikanMonth.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtToCheckKikanMonth.Value = Nothing
        '
        'lblToCheckKikanDay
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblToCheckKikanDay.Appearance = Appearance2
        Me.lblToCheckKikanDay.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblToCheckKikanDay.Location = New System.Drawing.Point(356, 4)
        Me.lblToCheckKikanDay.Name = "lblToCheckKikanDay"
        Me.lblToCheckKikanDay.Size = New System.Drawing.Size(24, GridHeight)
        Me.lblToCheckKikanDay.TabIndex = 87
        Me.lblToCheckKikanDay.Text = "日"
        '
        'uclCheckKikan
        '
        Me.uclCheckKikan.Location = New System.Drawing.Point(4, 3)
        Me.uclCheckKikan.Name = "uclCheckKikan"
        Me.uclCheckKikan.Size = New System.Drawing.Size(125, 24)
        Me.uclCheckKikan.TabIndex = 78
        Me.uclCheckKikan.TabStop = False
        Me.uclCheckKikan.Text = "チェック期間"
        '
        'txtFromCheckKikanDay
        '
        Me.txtFromCheckKikanDay.CalculateValue = CType(0, Decimal)
        Me.txtFromCheckKikanDay.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFromCheckKikanDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromCheckKikanDay.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFromCheckKikanDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromCheckKikanDay.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromCheckKikanDay.Location = New System.Drawing.Point(188, 4)
        Me.txtFromCheckKikanDay.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtFromCheckKikanDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromCheckKikanDay.Name = "txtFromCheckKikanDay"
        Me.txtFromCheckKikanDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFromCheckKikanDay.Size = New System.Drawing.Size(24, GridHeight)
        Me.txtFromCheckKikanDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFromCheckKikanDay.TabIndex = 81
        Me.txtFromCheckKikanDay.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFromCheckKikanDay.Value = Nothing
        '
        'pnlOutputKbn
        '
        Me.pnlOutputKbn.Controls.Add(Me.uclOutputKbn)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn0)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn1)
        Me.pnlOutputKbn.Location = New System.Drawing.Point(16, 48)
        Me.pnlOutputKbn.Name = "pnlOutputKbn"
        Me.pnlOutputKbn.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputKbn.TabIndex = 80
        '
        'uclOutputKbn
        '
        Me.uclOutputKbn.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputKbn.Name = "uclOutputKbn"
        Me.uclOutputKbn.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputKbn.TabIndex = 0
        Me.uclOutputKbn.TabStop = False
        Me.uclOutputKbn.Text = "出力区分"
        '
        'optOutputKbn0
        '
        Me.optOutputKbn0.Checked = True
        Me.optOutputKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputKbn0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputKbn0.Name = "optOutputKbn0"
        Me.optOutputKbn0.Size = New System.Drawing.Size(58, 24)
        Me.optOutputKbn0.TabIndex = 3
        Me.optOutputKbn0.TabStop = True
        Me.optOutputKbn0.Text = "当期"
        '
        'optOutputKbn1
        '
        Me.optOutputKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputKbn1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputKbn1.Name = "optOutputKbn1"
        Me.optOutputKbn1.Size = New System.Drawing.Size(55, 24)
        Me.optOutputKbn1.TabIndex = 3
        Me.optOutputKbn1.Text = "翌期"
        '
        'frmZaiKcShiwakeErrorCheckShiji
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlCheckKikan)
        Me.Controls.Add(Me.pnlOutputKbn)
        Me.Controls.Add(Me.gpbSearchPattern)
        Me.Name = "frmZaiKcShiwakeErrorCheckShiji"
        Me.Text = "仕訳エラーチェック指示"
        Me.UseConfirmArea = False
        Me.SubModeUseExclusionUserID = True
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbSearchPattern, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlCheckKikan, 0)
        Me.dgdSearchPattern.ResumeLayout(False)
        CType(Me.shtSearchPattern, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbSearchPattern, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSearchPattern.ResumeLayout(False)
        Me.pnlCheckKikan.ResumeLayout(False)
        CType(Me.txtToCheckKikanDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromCheckKikanMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToCheckKikanMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromCheckKikanDay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOutputKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
