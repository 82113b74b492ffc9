Partial Class frmZaiFw2DaichoYoshikiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbTorihikiNashiProject = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optTorihikiNashiProject0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTorihikiNashiProject1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optDenpyoNumber0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optDenpyoNumber1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbKamokuCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optKamokuCode0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKamokuCode1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbKaikeiJimushoName = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optKaikeiJimushoName0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKaikeiJimushoName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbShohizeiKbnInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlKazeiKbnRyakuShikiOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKazeiKbnRyakuShikiOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKazeiKbnRyakuShikiOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKazeiKbnRyakuShikiOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKazeiKbnOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclKazeiKbnOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optKazeiKbnOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKazeiKbnOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlShohizeiKbnInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optShohizeiKbnInfo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optShohizeiKbnInfo0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclShohizeiKbnInfo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKazeiKbnFukazeiOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKazeiKbnFukazeiOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKazeiKbnFukazeiOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKazeiKbnFukazeiOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        CType(Me.gpbTorihikiNashiProject, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTorihikiNashiProject.SuspendLayout()
        CType(Me.gpbDenpyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbDenpyoNumber.SuspendLayout()
        CType(Me.gpbKamokuCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKamokuCode.SuspendLayout()
        CType(Me.gpbKaikeiJimushoName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKaikeiJimushoName.SuspendLayout()
        CType(Me.gpbShohizeiKbnInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShohizeiKbnInfo.SuspendLayout()
        Me.pnlKazeiKbnRyakuShikiOutputKbn.SuspendLayout()
        Me.pnlKazeiKbnOutputKbn.SuspendLayout()
        Me.pnlShohizeiKbnInfo.SuspendLayout()
        Me.pnlKazeiKbnFukazeiOutputKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.TabIndex = 5
        '
        'uclFixGuide
        '
        Me.uclFixGuide.DockPadding.All = 1
        Me.uclFixGuide.FixGuideString = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 0
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle
        '
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(208, 20)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "プロジェクト台帳出力様式設定"
        '
        'gpbTorihikiNashiProject
        '
        Me.gpbTorihikiNashiProject.Controls.Add(Me.optTorihikiNashiProject0)
        Me.gpbTorihikiNashiProject.Controls.Add(Me.optTorihikiNashiProject1)
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbTorihikiNashiProject.HeaderAppearance = Appearance2
        Me.gpbTorihikiNashiProject.Location = New System.Drawing.Point(20, 36)
        Me.gpbTorihikiNashiProject.Name = "gpbTorihikiNashiProject"
        Me.gpbTorihikiNashiProject.Size = New System.Drawing.Size(408, 56)
        Me.gpbTorihikiNashiProject.SupportThemes = False
        Me.gpbTorihikiNashiProject.TabIndex = 0
        Me.gpbTorihikiNashiProject.Text = "残高のみで指定期間内に取引の発生しないプロジェクト"
        '
        'optTorihikiNashiProject0
        '
        Me.optTorihikiNashiProject0.Location = New System.Drawing.Point(16, 24)
        Me.optTorihikiNashiProject0.Name = "optTorihikiNashiProject0"
        Me.optTorihikiNashiProject0.Size = New System.Drawing.Size(96, 24)
        Me.optTorihikiNashiProject0.TabIndex = 0
        Me.optTorihikiNashiProject0.Text = "出力する"
        '
        'optTorihikiNashiProject1
        '
        Me.optTorihikiNashiProject1.Location = New System.Drawing.Point(112, 24)
        Me.optTorihikiNashiProject1.Name = "optTorihikiNashiProject1"
        Me.optTorihikiNashiProject1.Size = New System.Drawing.Size(96, 24)
        Me.optTorihikiNashiProject1.TabIndex = 1
        Me.optTorihikiNashiProject1.Text = "出力しない"
        '
        'gpbDenpyoNumber
        '
        Me.gpbDenpyoNumber.Controls.Add(Me.optDenpyoNumber0)
        Me.gpbDenpyoNumber.Controls.Add(Me.optDenpyoNumber1)
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbDenpyoNumber.HeaderAppearance = Appearance3
        Me.gpbDenpyoNumber.Location = New System.Drawing.Point(436, 36)
        Me.gpbDenpyoNumber.Name = "gpbDenpyoNumber"
        Me.gpbDenpyoNumber.Size = New System.Drawing.Size(408, 56)
        Me.gpbDenpyoNumber.SupportThemes = False
        Me.gpbDenpyoNumber.TabIndex = 1
        Me.gpbDenpyoNumber.Text = "伝票番号"
        '
        'optDenpyoNumber0
        '
        Me.optDenpyoNumber0.Location = New System.Drawing.Point(16, 24)
        Me.optDenpyoNumber0.Name = "optDenpyoNumber0"
        Me.optDenpyoNumber0.Size = New System.Drawing.Size(96, 24)
        Me.optDenpyoNumber0.TabIndex = 0
        Me.optDenpyoNumber0.Text = "出力する"
        '
        'optDenpyoNumber1
        '
        Me.optDenpyoNumber1.Location = New System.Drawing.Point(112, 24)
        Me.optDenpyoNumber1.Name = "optDenpyoNumber1"
        Me.optDenpyoNumber1.Size = New System.Drawing.Size(96, 24)
        Me.optDenpyoNumber1.TabIndex = 1
        Me.optDenpyoNumber1.Text = "出力しない"
        '
        'gpbKamokuCode
        '
        Me.gpbKamokuCode.Controls.Add(Me.optKamokuCode0)
        Me.gpbKamokuCode.Controls.Add(Me.optKamokuCode1)
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbKamokuCode.HeaderAppearance = Appearance4
        Me.gpbKamokuCode.Location = New System.Drawing.Point(436, 100)
        Me.gpbKamokuCode.Name = "gpbKamokuCode"
        Me.gpbKamokuCode.Size = New System.Drawing.Size(408, 56)
        Me.gpbKamokuCode.SupportThemes = False
        Me.gpbKamokuCode.TabIndex = 2
        Me.gpbKamokuCode.Text = "科目コード"
        '
        'optKamokuCode0
        '
        Me.optKamokuCode0.Location = New System.Drawing.Point(16, 24)
        Me.optKamokuCode0.Name = "optKamokuCode0"
        Me.optKamokuCode0.Size = New System.Drawing.Size(96, 24)
        Me.optKamokuCode0.TabIndex = 0
        Me.optKamokuCode0.Text = "出力する"
        '
        'optKamokuCode1
        '
        Me.optKamokuCode1.Location = New System.Drawing.Point(112, 24)
        Me.optKamokuCode1.Name = "optKamokuCode1"
        Me.optKamokuCode1.Size = New System.Drawing.Size(96, 24)
        Me.optKamokuCode1.TabIndex = 1
        Me.optKamokuCode1.Text = "出力しない"
        '
        'gpbKaikeiJimushoName
        '
        Me.gpbKaikeiJimushoName.Controls.Add(Me.optKaikeiJimushoName0)
        Me.gpbKaikeiJimushoName.Controls.Add(Me.optKaikeiJimushoName1)
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbKaikeiJimushoName.HeaderAppearance = Appearance5
        Me.gpbKaikeiJimushoName.Location = New System.Drawing.Point(436, 328)
        Me.gpbKaikeiJimushoName.Name = "gpbKaikeiJimushoName"
        Me.gpbKaikeiJimushoName.Size = New System.Drawing.Size(408, 56)
        Me.gpbKaikeiJimushoName.SupportThemes = False
        Me.gpbKaikeiJimushoName.TabIndex = 4
        Me.gpbKaikeiJimushoName.Text = "会計事務所名"
        '
        'optKaikeiJimushoName0
        '
        Me.optKaikeiJimushoName0.Location = New System.Drawing.Point(16, 24)
        Me.optKaikeiJimushoName0.Name = "optKaikeiJimushoName0"
        Me.optKaikeiJimushoName0.Size = New System.Drawing.Size(96, 24)
        Me.optKaikeiJimushoName0.TabIndex = 0
        Me.optKaikeiJimushoName0.Text = "出力する"
        '
        'optKaikeiJimushoName1
        '
        Me.optKaikeiJimushoName1.Location = New System.Drawing.Point(112, 24)
        Me.optKaikeiJimushoName1.Name = "optKaikeiJimushoName1"
        Me.optKaikeiJimushoName1.Size = New System.Drawing.Size(96, 24)
        Me.optKaikeiJimushoName1.TabIndex = 1
        Me.optKaikeiJimushoName1.Text = "出力しない"
        '
        'gpbShohizeiKbnInfo
        '
        Me.gpbShohizeiKbnInfo.Controls.Add(Me.pnlKazeiKbnRyakuShikiOutputKbn)
        Me.gpbShohizeiKbnInfo.Controls.Add(Me.pnlKazeiKbnOutputKbn)
        Me.gpbShohizeiKbnInfo.Controls.Add(Me.pnlShohizeiKbnInfo)
        Me.gpbShohizeiKbnInfo.Controls.Add(Me.pnlKazeiKbnFukazeiOutputKbn)
        Appearance6.ForeColor = System.Drawing.Color.Blue
        Me.gpbShohizeiKbnInfo.HeaderAppearance = Appearance6
        Me.gpbShohizeiKbnInfo.Location = New System.Drawing.Point(436, 164)
        Me.gpbShohizeiKbnInfo.Name = "gpbShohizeiKbnInfo"
        Me.gpbShohizeiKbnInfo.Size = New System.Drawing.Size(408, 159)
        Me.gpbShohizeiKbnInfo.SupportThemes = False
        Me.gpbShohizeiKbnInfo.TabIndex = 3
        Me.gpbShohizeiKbnInfo.Text = "消費税区分等"
        '
        'pnlKazeiKbnRyakuShikiOutputKbn
        '
        Me.pnlKazeiKbnRyakuShikiOutputKbn.Controls.Add(Me.optKazeiKbnRyakuShikiOutputKbn0)
        Me.pnlKazeiKbnRyakuShikiOutputKbn.Controls.Add(Me.optKazeiKbnRyakuShikiOutputKbn1)
        Me.pnlKazeiKbnRyakuShikiOutputKbn.Controls.Add(Me.uclKazeiKbnRyakuShikiOutputKbn)
        Me.pnlKazeiKbnRyakuShikiOutputKbn.Location = New System.Drawing.Point(12, 91)
        Me.pnlKazeiKbnRyakuShikiOutputKbn.Name = "pnlKazeiKbnRyakuShikiOutputKbn"
        Me.pnlKazeiKbnRyakuShikiOutputKbn.Size = New System.Drawing.Size(388, 60)
        Me.pnlKazeiKbnRyakuShikiOutputKbn.TabIndex = 8
        '
        'optKazeiKbnRyakuShikiOutputKbn0
        '
        Me.optKazeiKbnRyakuShikiOutputKbn0.Location = New System.Drawing.Point(152, 0)
        Me.optKazeiKbnRyakuShikiOutputKbn0.Name = "optKazeiKbnRyakuShikiOutputKbn0"
        Me.optKazeiKbnRyakuShikiOutputKbn0.Size = New System.Drawing.Size(120, 20)
        Me.optKazeiKbnRyakuShikiOutputKbn0.TabIndex = 0
        Me.optKazeiKbnRyakuShikiOutputKbn0.TabStop = True
        Me.optKazeiKbnRyakuShikiOutputKbn0.Text = "必ず出力する"
        '
        'optKazeiKbnRyakuShikiOutputKbn1
        '
        Me.optKazeiKbnRyakuShikiOutputKbn1.Location = New System.Drawing.Point(152, 18)
        Me.optKazeiKbnRyakuShikiOutputKbn1.Name = "optKazeiKbnRyakuShikiOutputKbn1"
        Me.optKazeiKbnRyakuShikiOutputKbn1.Size = New System.Drawing.Size(232, 38)
        Me.optKazeiKbnRyakuShikiOutputKbn1.TabIndex = 1
        Me.optKazeiKbnRyakuShikiOutputKbn1.TabStop = True
        Me.optKazeiKbnRyakuShikiOutputKbn1.Text = "科目と仕訳の課税区分略式名称が異なった場合に出力する"
        '
        'uclKazeiKbnRyakuShikiOutputKbn
        '
        Me.uclKazeiKbnRyakuShikiOutputKbn.Location = New System.Drawing.Point(8, 0)
        Me.uclKazeiKbnRyakuShikiOutputKbn.Name = "uclKazeiKbnRyakuShikiOutputKbn"
        Me.uclKazeiKbnRyakuShikiOutputKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclKazeiKbnRyakuShikiOutputKbn.TabIndex = 12
        Me.uclKazeiKbnRyakuShikiOutputKbn.TabStop = False
        Me.uclKazeiKbnRyakuShikiOutputKbn.Text = "略式名称出力方法"
        '
        'pnlKazeiKbnOutputKbn
        '
        Me.pnlKazeiKbnOutputKbn.Controls.Add(Me.uclKazeiKbnOutputKbn)
        Me.pnlKazeiKbnOutputKbn.Controls.Add(Me.optKazeiKbnOutputKbn0)
        Me.pnlKazeiKbnOutputKbn.Controls.Add(Me.optKazeiKbnOutputKbn1)
        Me.pnlKazeiKbnOutputKbn.Location = New System.Drawing.Point(12, 61)
        Me.pnlKazeiKbnOutputKbn.Name = "pnlKazeiKbnOutputKbn"
        Me.pnlKazeiKbnOutputKbn.Size = New System.Drawing.Size(384, 20)
        Me.pnlKazeiKbnOutputKbn.TabIndex = 7
        '
        'uclKazeiKbnOutputKbn
        '
        Me.uclKazeiKbnOutputKbn.Location = New System.Drawing.Point(8, 0)
        Me.uclKazeiKbnOutputKbn.Name = "uclKazeiKbnOutputKbn"
        Me.uclKazeiKbnOutputKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclKazeiKbnOutputKbn.TabIndex = 3
        Me.uclKazeiKbnOutputKbn.TabStop = False
        Me.uclKazeiKbnOutputKbn.Text = "課税区分の出力形式"
        '
        'optKazeiKbnOutputKbn0
        '
        Me.optKazeiKbnOutputKbn0.Location = New System.Drawing.Point(152, 0)
        Me.optKazeiKbnOutputKbn0.Name = "optKazeiKbnOutputKbn0"
        Me.optKazeiKbnOutputKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optKazeiKbnOutputKbn0.TabIndex = 1
        Me.optKazeiKbnOutputKbn0.TabStop = True
        Me.optKazeiKbnOutputKbn0.Text = "略式名称"
        '
        'optKazeiKbnOutputKbn1
        '
        Me.optKazeiKbnOutputKbn1.Location = New System.Drawing.Point(256, 0)
        Me.optKazeiKbnOutputKbn1.Name = "optKazeiKbnOutputKbn1"
        Me.optKazeiKbnOutputKbn1.Size = New System.Drawing.Size(128, 20)
        Me.optKazeiKbnOutputKbn1.TabIndex = 2
        Me.optKazeiKbnOutputKbn1.TabStop = True
        Me.optKazeiKbnOutputKbn1.Text = "課税区分(数字)"
        '
        'pnlShohizeiKbnInfo
        '
        Me.pnlShohizeiKbnInfo.Controls.Add(Me.optShohizeiKbnInfo1)
        Me.pnlShohizeiKbnInfo.Controls.Add(Me.optShohizeiKbnInfo0)
        Me.pnlShohizeiKbnInfo.Controls.Add(Me.uclShohizeiKbnInfo)
        Me.pnlShohizeiKbnInfo.Location = New System.Drawing.Point(12, 29)
        Me.pnlShohizeiKbnInfo.Name = "pnlShohizeiKbnInfo"
        Me.pnlShohizeiKbnInfo.Size = New System.Drawing.Size(360, 20)
        Me.pnlShohizeiKbnInfo.TabIndex = 6
        '
        'optShohizeiKbnInfo1
        '
        Me.optShohizeiKbnInfo1.Location = New System.Drawing.Point(256, 0)
        Me.optShohizeiKbnInfo1.Name = "optShohizeiKbnInfo1"
        Me.optShohizeiKbnInfo1.Size = New System.Drawing.Size(96, 20)
        Me.optShohizeiKbnInfo1.TabIndex = 1
        Me.optShohizeiKbnInfo1.Text = "出力しない"
        '
        'optShohizeiKbnInfo0
        '
        Me.optShohizeiKbnInfo0.Location = New System.Drawing.Point(152, 0)
        Me.optShohizeiKbnInfo0.Name = "optShohizeiKbnInfo0"
        Me.optShohizeiKbnInfo0.Size = New System.Drawing.Size(80, 20)
        Me.optShohizeiKbnInfo0.TabIndex = 0
        Me.optShohizeiKbnInfo0.Text = "出力する"
        '
        'uclShohizeiKbnInfo
        '
        Me.uclShohizeiKbnInfo.Location = New System.Drawing.Point(8, 0)
        Me.uclShohizeiKbnInfo.Name = "uclShohizeiKbnInfo"
        Me.uclShohizeiKbnInfo.Size = New System.Drawing.Size(136, 20)
        Me.uclShohizeiKbnInfo.TabIndex = 11
        Me.uclShohizeiKbnInfo.TabStop = False
        Me.uclShohizeiKbnInfo.Text = "消費税区分情報"
        '
        'pnlKazeiKbnFukazeiOutputKbn
        '
        Me.pnlKazeiKbnFukazeiOutputKbn.Controls.Add(Me.optKazeiKbnFukazeiOutputKbn0)
        Me.pnlKazeiKbnFukazeiOutputKbn.Controls.Add(Me.optKazeiKbnFukazeiOutputKbn1)
        Me.pnlKazeiKbnFukazeiOutputKbn.Controls.Add(Me.uclKazeiKbnFukazeiOutputKbn)
        Me.pnlKazeiKbnFukazeiOutputKbn.Location = New System.Drawing.Point(12, 91)
        Me.pnlKazeiKbnFukazeiOutputKbn.Name = "pnlKazeiKbnFukazeiOutputKbn"
        Me.pnlKazeiKbnFukazeiOutputKbn.Size = New System.Drawing.Size(388, 60)
        Me.pnlKazeiKbnFukazeiOutputKbn.TabIndex = 9
        '
        'optKazeiKbnFukazeiOutputKbn0
        '
        Me.optKazeiKbnFukazeiOutputKbn0.Location = New System.Drawing.Point(152, 0)
        Me.optKazeiKbnFukazeiOutputKbn0.Name = "optKazeiKbnFukazeiOutputKbn0"
        Me.optKazeiKbnFukazeiOutputKbn0.Size = New System.Drawing.Size(120, 20)
        Me.optKazeiKbnFukazeiOutputKbn0.TabIndex = 0
        Me.optKazeiKbnFukazeiOutputKbn0.TabStop = True
        Me.optKazeiKbnFukazeiOutputKbn0.Text = "必ず出力する"
        '
        'optKazeiKbnFukazeiOutputKbn1
        '
        Me.optKazeiKbnFukazeiOutputKbn1.Location = New System.Drawing.Point(152, 18)
        Me.optKazeiKbnFukazeiOutputKbn1.Name = "optKazeiKbnFukazeiOutputKbn1"
        Me.optKazeiKbnFukazeiOutputKbn1.Size = New System.Drawing.Size(192, 38)
        Me.optKazeiKbnFukazeiOutputKbn1.TabIndex = 1
        Me.optKazeiKbnFukazeiOutputKbn1.TabStop = True
        Me.optKazeiKbnFukazeiOutputKbn1.Text = "科目と仕訳の課税区分が異なった場合に出力する"
        '
        'uclKazeiKbnFukazeiOutputKbn
        '
        Me.uclKazeiKbnFukazeiOutputKbn.Location = New System.Drawing.Point(8, 0)
        Me.uclKazeiKbnFukazeiOutputKbn.Name = "uclKazeiKbnFukazeiOutputKbn"
        Me.uclKazeiKbnFukazeiOutputKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclKazeiKbnFukazeiOutputKbn.TabIndex = 12
        Me.uclKazeiKbnFukazeiOutputKbn.TabStop = False
        Me.uclKazeiKbnFukazeiOutputKbn.Text = "不課税の出力方法"
        '
        'frmZaiFw2DaichoYoshikiSettei
        '
        Me.Controls.Add(Me.gpbTorihikiNashiProject)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.gpbDenpyoNumber)
        Me.Controls.Add(Me.gpbKamokuCode)
        Me.Controls.Add(Me.gpbKaikeiJimushoName)
        Me.Controls.Add(Me.gpbShohizeiKbnInfo)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmZaiFw2DaichoYoshikiSettei"
        Me.Controls.SetChildIndex(Me.gpbShohizeiKbnInfo, 0)
        Me.Controls.SetChildIndex(Me.gpbKaikeiJimushoName, 0)
        Me.Controls.SetChildIndex(Me.gpbKamokuCode, 0)
        Me.Controls.SetChildIndex(Me.gpbDenpyoNumber, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbTorihikiNashiProject, 0)
        CType(Me.gpbTorihikiNashiProject, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTorihikiNashiProject.ResumeLayout(False)
        CType(Me.gpbDenpyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbDenpyoNumber.ResumeLayout(False)
        CType(Me.gpbKamokuCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKamokuCode.ResumeLayout(False)
        CType(Me.gpbKaikeiJimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKaikeiJimushoName.ResumeLayout(False)
        CType(Me.gpbShohizeiKbnInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShohizeiKbnInfo.ResumeLayout(False)
        Me.pnlKazeiKbnRyakuShikiOutputKbn.ResumeLayout(False)
        Me.pnlKazeiKbnOutputKbn.ResumeLayout(False)
        Me.pnlShohizeiKbnInfo.ResumeLayout(False)
        Me.pnlKazeiKbnFukazeiOutputKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbDenpyoNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optDenpyoNumber0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optDenpyoNumber1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbKamokuCode As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optKamokuCode0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKamokuCode1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbKaikeiJimushoName As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optKaikeiJimushoName0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKaikeiJimushoName1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbShohizeiKbnInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbTorihikiNashiProject As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optTorihikiNashiProject0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optTorihikiNashiProject1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optShohizeiKbnInfo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optShohizeiKbnInfo0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlKazeiKbnOutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclKazeiKbnOutputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optKazeiKbnOutputKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKazeiKbnOutputKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlKazeiKbnRyakuShikiOutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKazeiKbnRyakuShikiOutputKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKazeiKbnRyakuShikiOutputKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKazeiKbnRyakuShikiOutputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlShohizeiKbnInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclShohizeiKbnInfo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKazeiKbnFukazeiOutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKazeiKbnFukazeiOutputKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKazeiKbnFukazeiOutputKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKazeiKbnFukazeiOutputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
End Class
