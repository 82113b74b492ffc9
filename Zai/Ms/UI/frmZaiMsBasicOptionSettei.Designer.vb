<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsBasicOptionSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.gpbBumonKanriShiyoKbn = New Framework.UI.JalnorexGroupBox()
        Me.optBumonKanriShiyoKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optBumonKanriShiyoKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbCFShiyoKbn = New Framework.UI.JalnorexGroupBox()
        Me.optCFShiyoKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optCFShiyoKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide()
        Me.gpbPjGenkaKanriShiyoKbn = New Framework.UI.JalnorexGroupBox()
        Me.optPjGenkaKanriShiyoKbnKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.uclPjGenkaCalcHohoKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlPjGenkaCalcHohoKbn = New Framework.UI.JalnorexPanel()
        Me.optPjGenkaCalcHohoKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optPjGenkaCalcHohoKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optPjGenkaKanriShiyoKbnKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbFintechShiyoKbn = New Framework.UI.JalnorexGroupBox()
        Me.optFintechShiyoKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optFintechShiyoKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbDenshiChoboShiyoKbn = New Framework.UI.JalnorexGroupBox()
        Me.pnlHistoryNonOutputPeriod = New Framework.UI.JalnorexPanel()
        Me.lblHistoryNonOutputPeriod = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboHistoryNonOutputPeriod = New Framework.UI.JalnorexComboEditor()
        Me.pnlDenshiChoboShiyoKbn = New Framework.UI.JalnorexPanel()
        Me.optDenshiChoboShiyoKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optDenshiChoboShiyoKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.lblDenshiChoboShiyoKbn = New Framework.UI.JalnorexLabel()
        Me.pnlRight = New Framework.UI.JalnorexFlowLayoutPanel()
        CType(Me.gpbBumonKanriShiyoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBumonKanriShiyoKbn.SuspendLayout()
        CType(Me.gpbCFShiyoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbCFShiyoKbn.SuspendLayout()
        CType(Me.gpbPjGenkaKanriShiyoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbPjGenkaKanriShiyoKbn.SuspendLayout()
        Me.pnlPjGenkaCalcHohoKbn.SuspendLayout()
        CType(Me.gpbFintechShiyoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbFintechShiyoKbn.SuspendLayout()
        CType(Me.gpbDenshiChoboShiyoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbDenshiChoboShiyoKbn.SuspendLayout()
        Me.pnlHistoryNonOutputPeriod.SuspendLayout()
        CType(Me.cboHistoryNonOutputPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDenshiChoboShiyoKbn.SuspendLayout()
        Me.pnlRight.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 5
        '
        'lblTitle
        '
        appearance7.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = appearance7
        Me.lblTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.JustifyFull = True
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(70, 20)
        Me.lblTitle.TabIndex = 60
        Me.lblTitle.Text = "機能設定"
        '
        'gpbBumonKanriShiyoKbn
        '
        Me.gpbBumonKanriShiyoKbn.BackColorInternal = System.Drawing.Color.Transparent
        Me.gpbBumonKanriShiyoKbn.Controls.Add(Me.optBumonKanriShiyoKbn1)
        Me.gpbBumonKanriShiyoKbn.Controls.Add(Me.optBumonKanriShiyoKbn0)
        Me.gpbBumonKanriShiyoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbBumonKanriShiyoKbn.HeaderAppearance = appearance1
        Me.gpbBumonKanriShiyoKbn.Location = New System.Drawing.Point(24, 96)
        Me.gpbBumonKanriShiyoKbn.Name = "gpbBumonKanriShiyoKbn"
        Me.gpbBumonKanriShiyoKbn.Size = New System.Drawing.Size(274, 54)
        Me.gpbBumonKanriShiyoKbn.TabIndex = 1
        Me.gpbBumonKanriShiyoKbn.Text = "部門別管理の使用"
        '
        'optBumonKanriShiyoKbn1
        '
        Me.optBumonKanriShiyoKbn1.Location = New System.Drawing.Point(150, 24)
        Me.optBumonKanriShiyoKbn1.Name = "optBumonKanriShiyoKbn1"
        Me.optBumonKanriShiyoKbn1.Size = New System.Drawing.Size(104, 20)
        Me.optBumonKanriShiyoKbn1.TabIndex = 1
        Me.optBumonKanriShiyoKbn1.Text = "使用する"
        '
        'optBumonKanriShiyoKbn0
        '
        Me.optBumonKanriShiyoKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optBumonKanriShiyoKbn0.Name = "optBumonKanriShiyoKbn0"
        Me.optBumonKanriShiyoKbn0.Size = New System.Drawing.Size(104, 20)
        Me.optBumonKanriShiyoKbn0.TabIndex = 0
        Me.optBumonKanriShiyoKbn0.Text = "使用しない"
        '
        'gpbCFShiyoKbn
        '
        Me.gpbCFShiyoKbn.BackColorInternal = System.Drawing.Color.Transparent
        Me.gpbCFShiyoKbn.Controls.Add(Me.optCFShiyoKbn1)
        Me.gpbCFShiyoKbn.Controls.Add(Me.optCFShiyoKbn0)
        Me.gpbCFShiyoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbCFShiyoKbn.HeaderAppearance = appearance4
        Me.gpbCFShiyoKbn.Location = New System.Drawing.Point(24, 32)
        Me.gpbCFShiyoKbn.Name = "gpbCFShiyoKbn"
        Me.gpbCFShiyoKbn.Size = New System.Drawing.Size(274, 54)
        Me.gpbCFShiyoKbn.TabIndex = 0
        Me.gpbCFShiyoKbn.Text = "キャッシュ・フロー計算書の使用"
        '
        'optCFShiyoKbn1
        '
        Me.optCFShiyoKbn1.Location = New System.Drawing.Point(150, 24)
        Me.optCFShiyoKbn1.Name = "optCFShiyoKbn1"
        Me.optCFShiyoKbn1.Size = New System.Drawing.Size(104, 20)
        Me.optCFShiyoKbn1.TabIndex = 1
        Me.optCFShiyoKbn1.Text = "使用する"
        '
        'optCFShiyoKbn0
        '
        Me.optCFShiyoKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optCFShiyoKbn0.Name = "optCFShiyoKbn0"
        Me.optCFShiyoKbn0.Size = New System.Drawing.Size(104, 20)
        Me.optCFShiyoKbn0.TabIndex = 0
        Me.optCFShiyoKbn0.Text = "使用しない"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 61
        Me.uclFixGuide.TabStop = False
        '
        'gpbPjGenkaKanriShiyoKbn
        '
        Me.gpbPjGenkaKanriShiyoKbn.Controls.Add(Me.optPjGenkaKanriShiyoKbnKbn1)
        Me.gpbPjGenkaKanriShiyoKbn.Controls.Add(Me.uclPjGenkaCalcHohoKbn)
        Me.gpbPjGenkaKanriShiyoKbn.Controls.Add(Me.pnlPjGenkaCalcHohoKbn)
        Me.gpbPjGenkaKanriShiyoKbn.Controls.Add(Me.optPjGenkaKanriShiyoKbnKbn0)
        Me.gpbPjGenkaKanriShiyoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbPjGenkaKanriShiyoKbn.HeaderAppearance = appearance5
        Me.gpbPjGenkaKanriShiyoKbn.Location = New System.Drawing.Point(24, 160)
        Me.gpbPjGenkaKanriShiyoKbn.Name = "gpbPjGenkaKanriShiyoKbn"
        Me.gpbPjGenkaKanriShiyoKbn.Size = New System.Drawing.Size(274, 77)
        Me.gpbPjGenkaKanriShiyoKbn.TabIndex = 2
        Me.gpbPjGenkaKanriShiyoKbn.Text = "プロジェクト原価管理の使用"
        '
        'optPjGenkaKanriShiyoKbnKbn1
        '
        Me.optPjGenkaKanriShiyoKbnKbn1.Location = New System.Drawing.Point(150, 23)
        Me.optPjGenkaKanriShiyoKbnKbn1.Name = "optPjGenkaKanriShiyoKbnKbn1"
        Me.optPjGenkaKanriShiyoKbnKbn1.Size = New System.Drawing.Size(104, 21)
        Me.optPjGenkaKanriShiyoKbnKbn1.TabIndex = 1
        Me.optPjGenkaKanriShiyoKbnKbn1.Text = "使用する"
        '
        'uclPjGenkaCalcHohoKbn
        '
        Me.uclPjGenkaCalcHohoKbn.Location = New System.Drawing.Point(67, 46)
        Me.uclPjGenkaCalcHohoKbn.Name = "uclPjGenkaCalcHohoKbn"
        Me.uclPjGenkaCalcHohoKbn.Size = New System.Drawing.Size(80, 24)
        Me.uclPjGenkaCalcHohoKbn.TabIndex = 2
        Me.uclPjGenkaCalcHohoKbn.TabStop = False
        Me.uclPjGenkaCalcHohoKbn.Text = "計算方法"
        '
        'pnlPjGenkaCalcHohoKbn
        '
        Me.pnlPjGenkaCalcHohoKbn.Controls.Add(Me.optPjGenkaCalcHohoKbn1)
        Me.pnlPjGenkaCalcHohoKbn.Controls.Add(Me.optPjGenkaCalcHohoKbn0)
        Me.pnlPjGenkaCalcHohoKbn.Enabled = False
        Me.pnlPjGenkaCalcHohoKbn.Location = New System.Drawing.Point(142, 43)
        Me.pnlPjGenkaCalcHohoKbn.Name = "pnlPjGenkaCalcHohoKbn"
        Me.pnlPjGenkaCalcHohoKbn.Size = New System.Drawing.Size(128, 29)
        Me.pnlPjGenkaCalcHohoKbn.TabIndex = 3
        '
        'optPjGenkaCalcHohoKbn1
        '
        Me.optPjGenkaCalcHohoKbn1.Location = New System.Drawing.Point(67, 6)
        Me.optPjGenkaCalcHohoKbn1.Name = "optPjGenkaCalcHohoKbn1"
        Me.optPjGenkaCalcHohoKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optPjGenkaCalcHohoKbn1.TabIndex = 0
        Me.optPjGenkaCalcHohoKbn1.Text = "自動"
        '
        'optPjGenkaCalcHohoKbn0
        '
        Me.optPjGenkaCalcHohoKbn0.Checked = True
        Me.optPjGenkaCalcHohoKbn0.Location = New System.Drawing.Point(8, 6)
        Me.optPjGenkaCalcHohoKbn0.Name = "optPjGenkaCalcHohoKbn0"
        Me.optPjGenkaCalcHohoKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optPjGenkaCalcHohoKbn0.TabIndex = 1
        Me.optPjGenkaCalcHohoKbn0.TabStop = True
        Me.optPjGenkaCalcHohoKbn0.Text = "手動"
        '
        'optPjGenkaKanriShiyoKbnKbn0
        '
        Me.optPjGenkaKanriShiyoKbnKbn0.Checked = True
        Me.optPjGenkaKanriShiyoKbnKbn0.Location = New System.Drawing.Point(16, 23)
        Me.optPjGenkaKanriShiyoKbnKbn0.Name = "optPjGenkaKanriShiyoKbnKbn0"
        Me.optPjGenkaKanriShiyoKbnKbn0.Size = New System.Drawing.Size(104, 21)
        Me.optPjGenkaKanriShiyoKbnKbn0.TabIndex = 0
        Me.optPjGenkaKanriShiyoKbnKbn0.TabStop = True
        Me.optPjGenkaKanriShiyoKbnKbn0.Text = "使用しない"
        '
        'gpbFintechShiyoKbn
        '
        Me.gpbFintechShiyoKbn.BackColorInternal = System.Drawing.Color.Transparent
        Me.gpbFintechShiyoKbn.Controls.Add(Me.optFintechShiyoKbn1)
        Me.gpbFintechShiyoKbn.Controls.Add(Me.optFintechShiyoKbn0)
        Me.gpbFintechShiyoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance8.ForeColor = System.Drawing.Color.Blue
        Me.gpbFintechShiyoKbn.HeaderAppearance = appearance8
        Me.gpbFintechShiyoKbn.Location = New System.Drawing.Point(24, 247)
        Me.gpbFintechShiyoKbn.Name = "gpbFintechShiyoKbn"
        Me.gpbFintechShiyoKbn.Size = New System.Drawing.Size(274, 54)
        Me.gpbFintechShiyoKbn.TabIndex = 3
        Me.gpbFintechShiyoKbn.Text = "スマート・インプットの使用"
        '
        'optFintechShiyoKbn1
        '
        Me.optFintechShiyoKbn1.Location = New System.Drawing.Point(150, 24)
        Me.optFintechShiyoKbn1.Name = "optFintechShiyoKbn1"
        Me.optFintechShiyoKbn1.Size = New System.Drawing.Size(104, 20)
        Me.optFintechShiyoKbn1.TabIndex = 1
        Me.optFintechShiyoKbn1.Text = "使用する"
        '
        'optFintechShiyoKbn0
        '
        Me.optFintechShiyoKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optFintechShiyoKbn0.Name = "optFintechShiyoKbn0"
        Me.optFintechShiyoKbn0.Size = New System.Drawing.Size(104, 20)
        Me.optFintechShiyoKbn0.TabIndex = 0
        Me.optFintechShiyoKbn0.Text = "使用しない"
        '
        'gpbDenshiChoboShiyoKbn
        '
        Me.gpbDenshiChoboShiyoKbn.BackColorInternal = System.Drawing.Color.Transparent
        Me.gpbDenshiChoboShiyoKbn.Controls.Add(Me.pnlHistoryNonOutputPeriod)
        Me.gpbDenshiChoboShiyoKbn.Controls.Add(Me.pnlDenshiChoboShiyoKbn)
        Me.gpbDenshiChoboShiyoKbn.Controls.Add(Me.lblDenshiChoboShiyoKbn)
        Me.gpbDenshiChoboShiyoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance6.ForeColor = System.Drawing.Color.Blue
        Me.gpbDenshiChoboShiyoKbn.HeaderAppearance = appearance6
        Me.gpbDenshiChoboShiyoKbn.Location = New System.Drawing.Point(3, 3)
        Me.gpbDenshiChoboShiyoKbn.Name = "gpbDenshiChoboShiyoKbn"
        Me.gpbDenshiChoboShiyoKbn.Size = New System.Drawing.Size(440, 122)
        Me.gpbDenshiChoboShiyoKbn.TabIndex = 0
        Me.gpbDenshiChoboShiyoKbn.Text = "電子帳簿保存法（優良な電子帳簿）の使用"
        '
        'pnlHistoryNonOutputPeriod
        '
        Me.pnlHistoryNonOutputPeriod.Controls.Add(Me.lblHistoryNonOutputPeriod)
        Me.pnlHistoryNonOutputPeriod.Controls.Add(Me.cboHistoryNonOutputPeriod)
        Me.pnlHistoryNonOutputPeriod.Location = New System.Drawing.Point(38, 48)
        Me.pnlHistoryNonOutputPeriod.Name = "pnlHistoryNonOutputPeriod"
        Me.pnlHistoryNonOutputPeriod.Size = New System.Drawing.Size(395, 28)
        Me.pnlHistoryNonOutputPeriod.TabIndex = 1
        '
        'lblHistoryNonOutputPeriod
        '
        Me.lblHistoryNonOutputPeriod.Location = New System.Drawing.Point(1, 1)
        Me.lblHistoryNonOutputPeriod.Name = "lblHistoryNonOutputPeriod"
        Me.lblHistoryNonOutputPeriod.Size = New System.Drawing.Size(209, 24)
        Me.lblHistoryNonOutputPeriod.TabIndex = 3
        Me.lblHistoryNonOutputPeriod.TabStop = False
        Me.lblHistoryNonOutputPeriod.Text = "訂正削除の履歴を残さない期間"
        '
        'cboHistoryNonOutputPeriod
        '
        Me.cboHistoryNonOutputPeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHistoryNonOutputPeriod.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "常に履歴を残す", "", "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "１日間は履歴を残さない", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "２日間は履歴を残さない", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "３日間は履歴を残さない", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "４日間は履歴を残さない", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "５日間は履歴を残さない", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "６日間は履歴を残さない", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "７日間は履歴を残さない", Nothing, "7", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboHistoryNonOutputPeriod.Location = New System.Drawing.Point(213, 2)
        Me.cboHistoryNonOutputPeriod.MenuCenterEnabled = True
        Me.cboHistoryNonOutputPeriod.MenuLeftEnabled = True
        Me.cboHistoryNonOutputPeriod.MenuRightEnabled = True
        Me.cboHistoryNonOutputPeriod.Name = "cboHistoryNonOutputPeriod"
        Me.cboHistoryNonOutputPeriod.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboHistoryNonOutputPeriod.Size = New System.Drawing.Size(173, 20)
        Me.cboHistoryNonOutputPeriod.TabIndex = 0
        Me.cboHistoryNonOutputPeriod.Value = ""
        '
        'pnlDenshiChoboShiyoKbn
        '
        Me.pnlDenshiChoboShiyoKbn.Controls.Add(Me.optDenshiChoboShiyoKbn0)
        Me.pnlDenshiChoboShiyoKbn.Controls.Add(Me.optDenshiChoboShiyoKbn1)
        Me.pnlDenshiChoboShiyoKbn.Location = New System.Drawing.Point(12, 19)
        Me.pnlDenshiChoboShiyoKbn.Name = "pnlDenshiChoboShiyoKbn"
        Me.pnlDenshiChoboShiyoKbn.Size = New System.Drawing.Size(293, 28)
        Me.pnlDenshiChoboShiyoKbn.TabIndex = 0
        '
        'optDenshiChoboShiyoKbn0
        '
        Me.optDenshiChoboShiyoKbn0.Checked = True
        Me.optDenshiChoboShiyoKbn0.Location = New System.Drawing.Point(5, 4)
        Me.optDenshiChoboShiyoKbn0.Name = "optDenshiChoboShiyoKbn0"
        Me.optDenshiChoboShiyoKbn0.Size = New System.Drawing.Size(104, 20)
        Me.optDenshiChoboShiyoKbn0.TabIndex = 0
        Me.optDenshiChoboShiyoKbn0.TabStop = True
        Me.optDenshiChoboShiyoKbn0.Text = "使用しない"
        '
        'optDenshiChoboShiyoKbn1
        '
        Me.optDenshiChoboShiyoKbn1.Location = New System.Drawing.Point(139, 4)
        Me.optDenshiChoboShiyoKbn1.Name = "optDenshiChoboShiyoKbn1"
        Me.optDenshiChoboShiyoKbn1.Size = New System.Drawing.Size(104, 20)
        Me.optDenshiChoboShiyoKbn1.TabIndex = 1
        Me.optDenshiChoboShiyoKbn1.Text = "使用する"
        '
        'lblDenshiChoboShiyoKbn
        '
        Me.lblDenshiChoboShiyoKbn.Location = New System.Drawing.Point(16, 82)
        Me.lblDenshiChoboShiyoKbn.Name = "lblDenshiChoboShiyoKbn"
        Me.lblDenshiChoboShiyoKbn.Size = New System.Drawing.Size(383, 38)
        Me.lblDenshiChoboShiyoKbn.TabIndex = 5
        Me.lblDenshiChoboShiyoKbn.Text = "※電子帳簿保存法対応前に入力した履歴管理されていない" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　仕訳伝票があるため「使用する」にできません。"
        '
        'pnlRight
        '
        Me.pnlRight.Controls.Add(Me.gpbDenshiChoboShiyoKbn)
        Me.pnlRight.Location = New System.Drawing.Point(347, 29)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(477, 468)
        Me.pnlRight.TabIndex = 4
        '
        'frmZaiMsBasicOptionSettei
        '
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.gpbFintechShiyoKbn)
        Me.Controls.Add(Me.gpbPjGenkaKanriShiyoKbn)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.gpbCFShiyoKbn)
        Me.Controls.Add(Me.gpbBumonKanriShiyoKbn)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmZaiMsBasicOptionSettei"
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbBumonKanriShiyoKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbCFShiyoKbn, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.gpbPjGenkaKanriShiyoKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbFintechShiyoKbn, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlRight, 0)
        CType(Me.gpbBumonKanriShiyoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBumonKanriShiyoKbn.ResumeLayout(False)
        CType(Me.gpbCFShiyoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbCFShiyoKbn.ResumeLayout(False)
        CType(Me.gpbPjGenkaKanriShiyoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbPjGenkaKanriShiyoKbn.ResumeLayout(False)
        Me.pnlPjGenkaCalcHohoKbn.ResumeLayout(False)
        CType(Me.gpbFintechShiyoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbFintechShiyoKbn.ResumeLayout(False)
        CType(Me.gpbDenshiChoboShiyoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbDenshiChoboShiyoKbn.ResumeLayout(False)
        Me.pnlHistoryNonOutputPeriod.ResumeLayout(False)
        CType(Me.cboHistoryNonOutputPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDenshiChoboShiyoKbn.ResumeLayout(False)
        Me.pnlRight.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents gpbBumonKanriShiyoKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optBumonKanriShiyoKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optBumonKanriShiyoKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbCFShiyoKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optCFShiyoKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optCFShiyoKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents gpbPjGenkaKanriShiyoKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents uclPjGenkaCalcHohoKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optPjGenkaKanriShiyoKbnKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optPjGenkaKanriShiyoKbnKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlPjGenkaCalcHohoKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optPjGenkaCalcHohoKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbFintechShiyoKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optFintechShiyoKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optFintechShiyoKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbDenshiChoboShiyoKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlDenshiChoboShiyoKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optDenshiChoboShiyoKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optDenshiChoboShiyoKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblDenshiChoboShiyoKbn As Framework.UI.JalnorexLabel
    Friend WithEvents cboHistoryNonOutputPeriod As Framework.UI.JalnorexComboEditor
    Friend WithEvents lblHistoryNonOutputPeriod As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlRight As Framework.UI.JalnorexFlowLayoutPanel
    Friend WithEvents pnlHistoryNonOutputPeriod As Framework.UI.JalnorexPanel
    Friend WithEvents optPjGenkaCalcHohoKbn0 As Framework.UI.JalnorexRadioButton
End Class
