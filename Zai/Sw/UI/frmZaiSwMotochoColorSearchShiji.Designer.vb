<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSwMotochoColorSearchShiji
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gpbMotoCho As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents uclMotoChoSeikyuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclToMotoChoKazeiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKazeiKbnTextEditor
    Friend WithEvents lblFromToMotoChoKazeiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclFromMotoChoKazeiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKazeiKbnTextEditor
    Friend WithEvents uclMotoChoKazeiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclMotoChoZeiritsuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZeiRitsuKbnComboEditor
    Friend WithEvents uclMotoChoZeiritsu As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlMotoChoInputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optMotoChoInputKbn2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optMotoChoInputKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optMotoChoInputKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optMotoChoInputKbnNull As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclMotoChoInputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblBackColor As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents btnStart As Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionButton
    Friend WithEvents btnClose As Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionButton
    Friend WithEvents btnF5 As Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionButton
    Friend WithEvents gpbKeigen As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents cmbKeigenZeiBackColor As Jalnorex.Ixvorio.Framework.UI.JalnorexColorPicker
    Friend WithEvents pnlKeigenZeiColorDisplayKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKeigenZeiColorDisplayKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKeigenZeiColorDisplayKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKeigenZeiColorDisplayKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents btnF6 As Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionButton
    Friend WithEvents lblFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents uclKeigenZeiBackColor As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents cmbSeikyuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSeikyuKbnComboEditor
    Friend WithEvents cmbBackColor As Jalnorex.Ixvorio.Framework.UI.JalnorexColorPicker

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSwMotochoColorSearchShiji))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpbMotoCho = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.cmbSeikyuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSeikyuKbnComboEditor()
        Me.cmbBackColor = New Jalnorex.Ixvorio.Framework.UI.JalnorexColorPicker()
        Me.btnF6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionButton()
        Me.lblBackColor = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclMotoChoSeikyuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclToMotoChoKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKazeiKbnTextEditor()
        Me.lblFromToMotoChoKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclFromMotoChoKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKazeiKbnTextEditor()
        Me.uclMotoChoKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclMotoChoZeiritsuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZeiRitsuKbnComboEditor()
        Me.uclMotoChoZeiritsu = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlMotoChoInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optMotoChoInputKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optMotoChoInputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optMotoChoInputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optMotoChoInputKbnNull = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclMotoChoInputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.btnStart = New Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionButton()
        Me.btnClose = New Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionButton()
        Me.btnF5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionButton()
        Me.gpbKeigen = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.cmbKeigenZeiBackColor = New Jalnorex.Ixvorio.Framework.UI.JalnorexColorPicker()
        Me.uclKeigenZeiBackColor = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKeigenZeiColorDisplayKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKeigenZeiColorDisplayKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKeigenZeiColorDisplayKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKeigenZeiColorDisplayKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        CType(Me.gpbMotoCho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbMotoCho.SuspendLayout()
        CType(Me.cmbBackColor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMotoChoInputKbn.SuspendLayout()
        CType(Me.gpbKeigen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKeigen.SuspendLayout()
        CType(Me.cmbKeigenZeiBackColor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKeigenZeiColorDisplayKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbMotoCho
        '
        Me.gpbMotoCho.Controls.Add(Me.cmbSeikyuKbn)
        Me.gpbMotoCho.Controls.Add(Me.cmbBackColor)
        Me.gpbMotoCho.Controls.Add(Me.btnF6)
        Me.gpbMotoCho.Controls.Add(Me.lblBackColor)
        Me.gpbMotoCho.Controls.Add(Me.uclMotoChoSeikyuKbn)
        Me.gpbMotoCho.Controls.Add(Me.uclToMotoChoKazeiKbn)
        Me.gpbMotoCho.Controls.Add(Me.lblFromToMotoChoKazeiKbn)
        Me.gpbMotoCho.Controls.Add(Me.uclFromMotoChoKazeiKbn)
        Me.gpbMotoCho.Controls.Add(Me.uclMotoChoKazeiKbn)
        Me.gpbMotoCho.Controls.Add(Me.uclMotoChoZeiritsuKbn)
        Me.gpbMotoCho.Controls.Add(Me.uclMotoChoZeiritsu)
        Me.gpbMotoCho.Controls.Add(Me.pnlMotoChoInputKbn)
        Me.gpbMotoCho.Controls.Add(Me.uclMotoChoInputKbn)
        Me.gpbMotoCho.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbMotoCho.HeaderAppearance = Appearance1
        Me.gpbMotoCho.Location = New System.Drawing.Point(32, 12)
        Me.gpbMotoCho.Name = "gpbMotoCho"
        Me.gpbMotoCho.Size = New System.Drawing.Size(480, 218)
        Me.gpbMotoCho.TabIndex = 0
        Me.gpbMotoCho.Text = "色分表示指示"
        '
        'cmbSeikyuKbn
        '
        Me.cmbSeikyuKbn.IsMaster = True
        Me.cmbSeikyuKbn.Location = New System.Drawing.Point(128, 120)
        Me.cmbSeikyuKbn.Modified = False
        Me.cmbSeikyuKbn.Name = "cmbSeikyuKbn"
        Me.cmbSeikyuKbn.SelectedItem = Nothing
        Me.cmbSeikyuKbn.SelectedText = Nothing
        Me.cmbSeikyuKbn.Size = New System.Drawing.Size(83, 20)
        Me.cmbSeikyuKbn.TabIndex = 9
        Me.cmbSeikyuKbn.TargetDate = New Date(CType(0, Long))
        '
        'cmbBackColor
        '
        Appearance2.BorderColor = System.Drawing.Color.SteelBlue
        Me.cmbBackColor.Appearance = Appearance2
        Me.cmbBackColor.Location = New System.Drawing.Point(128, 150)
        Me.cmbBackColor.Name = "cmbBackColor"
        Me.cmbBackColor.Size = New System.Drawing.Size(144, 24)
        Me.cmbBackColor.TabIndex = 11
        Me.cmbBackColor.Text = "Control"
        '
        'btnF6
        '
        Me.btnF6.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnF6.ExecuteEnterClick = False
        Me.btnF6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnF6.FunctionButtonText = "色分表示指示保存"
        Me.btnF6.FunctionImage = CType(resources.GetObject("btnF6.FunctionImage"), System.Drawing.Image)
        Me.btnF6.Location = New System.Drawing.Point(386, 176)
        Me.btnF6.MoveShiftEnter = True
        Me.btnF6.Name = "btnF6"
        Me.btnF6.ShiftButtonText = Nothing
        Me.btnF6.ShiftImage = Nothing
        Me.btnF6.Size = New System.Drawing.Size(88, 32)
        Me.btnF6.TabIndex = 12
        Me.btnF6.TabStop = False
        Me.btnF6.Tag = ""
        Me.btnF6.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblBackColor
        '
        Me.lblBackColor.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBackColor.Location = New System.Drawing.Point(16, 150)
        Me.lblBackColor.Name = "lblBackColor"
        Me.lblBackColor.Size = New System.Drawing.Size(104, 24)
        Me.lblBackColor.TabIndex = 10
        Me.lblBackColor.TabStop = False
        Me.lblBackColor.Text = "背景色"
        '
        'uclMotoChoSeikyuKbn
        '
        Me.uclMotoChoSeikyuKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclMotoChoSeikyuKbn.Location = New System.Drawing.Point(16, 120)
        Me.uclMotoChoSeikyuKbn.Name = "uclMotoChoSeikyuKbn"
        Me.uclMotoChoSeikyuKbn.Size = New System.Drawing.Size(104, 24)
        Me.uclMotoChoSeikyuKbn.TabIndex = 8
        Me.uclMotoChoSeikyuKbn.TabStop = False
        Me.uclMotoChoSeikyuKbn.Text = "請求区分"
        '
        'uclToMotoChoKazeiKbn
        '
        Me.uclToMotoChoKazeiKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uclToMotoChoKazeiKbn.GuideData = Nothing
        Me.uclToMotoChoKazeiKbn.GuideType = "0"
        Me.uclToMotoChoKazeiKbn.KazeiType = "0"
        Me.uclToMotoChoKazeiKbn.Location = New System.Drawing.Point(180, 88)
        Me.uclToMotoChoKazeiKbn.Modified = False
        Me.uclToMotoChoKazeiKbn.Name = "uclToMotoChoKazeiKbn"
        Me.uclToMotoChoKazeiKbn.Size = New System.Drawing.Size(24, 20)
        Me.uclToMotoChoKazeiKbn.TabIndex = 7
        Me.uclToMotoChoKazeiKbn.Value = Nothing
        '
        'lblFromToMotoChoKazeiKbn
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFromToMotoChoKazeiKbn.Appearance = Appearance3
        Me.lblFromToMotoChoKazeiKbn.Location = New System.Drawing.Point(156, 88)
        Me.lblFromToMotoChoKazeiKbn.Name = "lblFromToMotoChoKazeiKbn"
        Me.lblFromToMotoChoKazeiKbn.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToMotoChoKazeiKbn.TabIndex = 6
        Me.lblFromToMotoChoKazeiKbn.Text = "～"
        '
        'uclFromMotoChoKazeiKbn
        '
        Me.uclFromMotoChoKazeiKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uclFromMotoChoKazeiKbn.GuideData = Nothing
        Me.uclFromMotoChoKazeiKbn.GuideType = "0"
        Me.uclFromMotoChoKazeiKbn.KazeiType = "0"
        Me.uclFromMotoChoKazeiKbn.Location = New System.Drawing.Point(128, 88)
        Me.uclFromMotoChoKazeiKbn.Modified = False
        Me.uclFromMotoChoKazeiKbn.Name = "uclFromMotoChoKazeiKbn"
        Me.uclFromMotoChoKazeiKbn.Size = New System.Drawing.Size(24, 20)
        Me.uclFromMotoChoKazeiKbn.TabIndex = 5
        Me.uclFromMotoChoKazeiKbn.Value = Nothing
        '
        'uclMotoChoKazeiKbn
        '
        Me.uclMotoChoKazeiKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclMotoChoKazeiKbn.Location = New System.Drawing.Point(16, 88)
        Me.uclMotoChoKazeiKbn.Name = "uclMotoChoKazeiKbn"
        Me.uclMotoChoKazeiKbn.Size = New System.Drawing.Size(104, 24)
        Me.uclMotoChoKazeiKbn.TabIndex = 4
        Me.uclMotoChoKazeiKbn.TabStop = False
        Me.uclMotoChoKazeiKbn.Text = "課税区分"
        '
        'uclMotoChoZeiritsuKbn
        '
        Me.uclMotoChoZeiritsuKbn.ForcedUseZeiritsuKbn = CType(resources.GetObject("uclMotoChoZeiritsuKbn.ForcedUseZeiritsuKbn"), System.Collections.Generic.List(Of String))
        Me.uclMotoChoZeiritsuKbn.Location = New System.Drawing.Point(128, 56)
        Me.uclMotoChoZeiritsuKbn.Modified = False
        Me.uclMotoChoZeiritsuKbn.Name = "uclMotoChoZeiritsuKbn"
        Me.uclMotoChoZeiritsuKbn.SelectedItem = Nothing
        Me.uclMotoChoZeiritsuKbn.Size = New System.Drawing.Size(105, 20)
        Me.uclMotoChoZeiritsuKbn.TabIndex = 3
        Me.uclMotoChoZeiritsuKbn.ValidDate = New Date(CType(0, Long))
        '
        'uclMotoChoZeiritsu
        '
        Me.uclMotoChoZeiritsu.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclMotoChoZeiritsu.Location = New System.Drawing.Point(16, 56)
        Me.uclMotoChoZeiritsu.Name = "uclMotoChoZeiritsu"
        Me.uclMotoChoZeiritsu.Size = New System.Drawing.Size(104, 24)
        Me.uclMotoChoZeiritsu.TabIndex = 2
        Me.uclMotoChoZeiritsu.TabStop = False
        Me.uclMotoChoZeiritsu.Text = "税率区分"
        '
        'pnlMotoChoInputKbn
        '
        Me.pnlMotoChoInputKbn.Controls.Add(Me.optMotoChoInputKbn2)
        Me.pnlMotoChoInputKbn.Controls.Add(Me.optMotoChoInputKbn1)
        Me.pnlMotoChoInputKbn.Controls.Add(Me.optMotoChoInputKbn0)
        Me.pnlMotoChoInputKbn.Controls.Add(Me.optMotoChoInputKbnNull)
        Me.pnlMotoChoInputKbn.Location = New System.Drawing.Point(128, 24)
        Me.pnlMotoChoInputKbn.Name = "pnlMotoChoInputKbn"
        Me.pnlMotoChoInputKbn.Size = New System.Drawing.Size(312, 20)
        Me.pnlMotoChoInputKbn.TabIndex = 1
        '
        'optMotoChoInputKbn2
        '
        Me.optMotoChoInputKbn2.Location = New System.Drawing.Point(232, 0)
        Me.optMotoChoInputKbn2.Name = "optMotoChoInputKbn2"
        Me.optMotoChoInputKbn2.Size = New System.Drawing.Size(69, 20)
        Me.optMotoChoInputKbn2.TabIndex = 3
        Me.optMotoChoInputKbn2.Text = "税込み"
        '
        'optMotoChoInputKbn1
        '
        Me.optMotoChoInputKbn1.Location = New System.Drawing.Point(160, 0)
        Me.optMotoChoInputKbn1.Name = "optMotoChoInputKbn1"
        Me.optMotoChoInputKbn1.Size = New System.Drawing.Size(69, 20)
        Me.optMotoChoInputKbn1.TabIndex = 2
        Me.optMotoChoInputKbn1.Text = "税抜き"
        '
        'optMotoChoInputKbn0
        '
        Me.optMotoChoInputKbn0.Location = New System.Drawing.Point(96, 0)
        Me.optMotoChoInputKbn0.Name = "optMotoChoInputKbn0"
        Me.optMotoChoInputKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optMotoChoInputKbn0.TabIndex = 1
        Me.optMotoChoInputKbn0.Text = "税外"
        '
        'optMotoChoInputKbnNull
        '
        Me.optMotoChoInputKbnNull.Checked = True
        Me.optMotoChoInputKbnNull.Location = New System.Drawing.Point(0, 0)
        Me.optMotoChoInputKbnNull.Name = "optMotoChoInputKbnNull"
        Me.optMotoChoInputKbnNull.Size = New System.Drawing.Size(80, 20)
        Me.optMotoChoInputKbnNull.TabIndex = 0
        Me.optMotoChoInputKbnNull.TabStop = True
        Me.optMotoChoInputKbnNull.Text = "指定なし"
        '
        'uclMotoChoInputKbn
        '
        Me.uclMotoChoInputKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclMotoChoInputKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclMotoChoInputKbn.Name = "uclMotoChoInputKbn"
        Me.uclMotoChoInputKbn.Size = New System.Drawing.Size(104, 24)
        Me.uclMotoChoInputKbn.TabIndex = 0
        Me.uclMotoChoInputKbn.TabStop = False
        Me.uclMotoChoInputKbn.Text = "入力区分"
        '
        'btnStart
        '
        Me.btnStart.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnStart.ExecuteEnterClick = False
        Me.btnStart.FunctionButtonText = "ＯＫ"
        Me.btnStart.FunctionImage = CType(resources.GetObject("btnStart.FunctionImage"), System.Drawing.Image)
        Me.btnStart.Location = New System.Drawing.Point(310, 335)
        Me.btnStart.MoveShiftEnter = True
        Me.btnStart.Name = "btnStart"
        Me.btnStart.ShiftButtonText = Nothing
        Me.btnStart.ShiftImage = Nothing
        Me.btnStart.Size = New System.Drawing.Size(88, 32)
        Me.btnStart.TabIndex = 3
        Me.btnStart.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnClose
        '
        Me.btnClose.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnClose.ExecuteEnterClick = False
        Me.btnClose.FunctionButtonText = "キャンセル"
        Me.btnClose.FunctionImage = CType(resources.GetObject("btnClose.FunctionImage"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(418, 335)
        Me.btnClose.MoveShiftEnter = True
        Me.btnClose.Name = "btnClose"
        Me.btnClose.ShiftButtonText = Nothing
        Me.btnClose.ShiftImage = Nothing
        Me.btnClose.Size = New System.Drawing.Size(88, 32)
        Me.btnClose.TabIndex = 4
        Me.btnClose.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnF5
        '
        Me.btnF5.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnF5.ExecuteEnterClick = False
        Me.btnF5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnF5.FunctionButtonText = "初期値"
        Me.btnF5.FunctionImage = CType(resources.GetObject("btnF5.FunctionImage"), System.Drawing.Image)
        Me.btnF5.Location = New System.Drawing.Point(28, 335)
        Me.btnF5.MoveShiftEnter = True
        Me.btnF5.Name = "btnF5"
        Me.btnF5.ShiftButtonText = Nothing
        Me.btnF5.ShiftImage = Nothing
        Me.btnF5.Size = New System.Drawing.Size(88, 32)
        Me.btnF5.TabIndex = 2
        Me.btnF5.TabStop = False
        Me.btnF5.Tag = ""
        Me.btnF5.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbKeigen
        '
        Me.gpbKeigen.Controls.Add(Me.cmbKeigenZeiBackColor)
        Me.gpbKeigen.Controls.Add(Me.uclKeigenZeiBackColor)
        Me.gpbKeigen.Controls.Add(Me.pnlKeigenZeiColorDisplayKbn)
        Me.gpbKeigen.Controls.Add(Me.uclKeigenZeiColorDisplayKbn)
        Me.gpbKeigen.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbKeigen.HeaderAppearance = Appearance4
        Me.gpbKeigen.Location = New System.Drawing.Point(28, 236)
        Me.gpbKeigen.Name = "gpbKeigen"
        Me.gpbKeigen.Size = New System.Drawing.Size(480, 90)
        Me.gpbKeigen.TabIndex = 1
        Me.gpbKeigen.Text = "軽減税率取引仕訳 色分表示指示"
        '
        'cmbKeigenZeiBackColor
        '
        Appearance5.BorderColor = System.Drawing.Color.SteelBlue
        Me.cmbKeigenZeiBackColor.Appearance = Appearance5
        Me.cmbKeigenZeiBackColor.Location = New System.Drawing.Point(128, 54)
        Me.cmbKeigenZeiBackColor.Name = "cmbKeigenZeiBackColor"
        Me.cmbKeigenZeiBackColor.Size = New System.Drawing.Size(144, 24)
        Me.cmbKeigenZeiBackColor.TabIndex = 3
        Me.cmbKeigenZeiBackColor.Text = "Control"
        '
        'uclKeigenZeiBackColor
        '
        Me.uclKeigenZeiBackColor.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKeigenZeiBackColor.Location = New System.Drawing.Point(16, 54)
        Me.uclKeigenZeiBackColor.Name = "uclKeigenZeiBackColor"
        Me.uclKeigenZeiBackColor.Size = New System.Drawing.Size(104, 24)
        Me.uclKeigenZeiBackColor.TabIndex = 2
        Me.uclKeigenZeiBackColor.TabStop = False
        Me.uclKeigenZeiBackColor.Text = "背景色"
        '
        'pnlKeigenZeiColorDisplayKbn
        '
        Me.pnlKeigenZeiColorDisplayKbn.Controls.Add(Me.optKeigenZeiColorDisplayKbn1)
        Me.pnlKeigenZeiColorDisplayKbn.Controls.Add(Me.optKeigenZeiColorDisplayKbn0)
        Me.pnlKeigenZeiColorDisplayKbn.Location = New System.Drawing.Point(128, 24)
        Me.pnlKeigenZeiColorDisplayKbn.Name = "pnlKeigenZeiColorDisplayKbn"
        Me.pnlKeigenZeiColorDisplayKbn.Size = New System.Drawing.Size(312, 20)
        Me.pnlKeigenZeiColorDisplayKbn.TabIndex = 1
        '
        'optKeigenZeiColorDisplayKbn1
        '
        Me.optKeigenZeiColorDisplayKbn1.Checked = True
        Me.optKeigenZeiColorDisplayKbn1.Location = New System.Drawing.Point(69, 0)
        Me.optKeigenZeiColorDisplayKbn1.Name = "optKeigenZeiColorDisplayKbn1"
        Me.optKeigenZeiColorDisplayKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optKeigenZeiColorDisplayKbn1.TabIndex = 1
        Me.optKeigenZeiColorDisplayKbn1.TabStop = True
        Me.optKeigenZeiColorDisplayKbn1.Text = "する"
        '
        'optKeigenZeiColorDisplayKbn0
        '
        Me.optKeigenZeiColorDisplayKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optKeigenZeiColorDisplayKbn0.Name = "optKeigenZeiColorDisplayKbn0"
        Me.optKeigenZeiColorDisplayKbn0.Size = New System.Drawing.Size(68, 20)
        Me.optKeigenZeiColorDisplayKbn0.TabIndex = 0
        Me.optKeigenZeiColorDisplayKbn0.Text = "しない"
        '
        'uclKeigenZeiColorDisplayKbn
        '
        Me.uclKeigenZeiColorDisplayKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKeigenZeiColorDisplayKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclKeigenZeiColorDisplayKbn.Name = "uclKeigenZeiColorDisplayKbn"
        Me.uclKeigenZeiColorDisplayKbn.Size = New System.Drawing.Size(104, 24)
        Me.uclKeigenZeiColorDisplayKbn.TabIndex = 0
        Me.uclKeigenZeiColorDisplayKbn.TabStop = False
        Me.uclKeigenZeiColorDisplayKbn.Text = "色分表示"
        '
        'lblFixGuide
        '
        Me.lblFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lblFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.lblFixGuide.FixGuideExclusionControlNames = CType(resources.GetObject("lblFixGuide.FixGuideExclusionControlNames"), System.Collections.Generic.List(Of String))
        Me.lblFixGuide.FixGuideFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFixGuide.FixGuideString = resources.GetString("lblFixGuide.FixGuideString")
        Me.lblFixGuide.Location = New System.Drawing.Point(0, 385)
        Me.lblFixGuide.Name = "lblFixGuide"
        Me.lblFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.lblFixGuide.Size = New System.Drawing.Size(536, 101)
        Me.lblFixGuide.TabIndex = 5
        Me.lblFixGuide.TabStop = False
        Me.lblFixGuide.UseConfirmArea = False
        '
        'frmZaiSwMotochoColorSearchShiji
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(536, 486)
        Me.Controls.Add(Me.lblFixGuide)
        Me.Controls.Add(Me.gpbKeigen)
        Me.Controls.Add(Me.btnF5)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.gpbMotoCho)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiSwMotochoColorSearchShiji"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "色分表示指示"
        CType(Me.gpbMotoCho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMotoCho.ResumeLayout(False)
        Me.gpbMotoCho.PerformLayout()
        CType(Me.cmbBackColor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMotoChoInputKbn.ResumeLayout(False)
        CType(Me.gpbKeigen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKeigen.ResumeLayout(False)
        Me.gpbKeigen.PerformLayout()
        CType(Me.cmbKeigenZeiBackColor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKeigenZeiColorDisplayKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
