Partial Class frmZaiFw2NikiHikakuShisanhyoYoshikiSettei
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.gpbNikiHikakuShisanhyoSonnekiKariKashiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optNikiHikakuShisanhyoSonnekiKariKashiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNikiHikakuShisanhyoSonnekiKariKashiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclNikiHikakuShisanhyoSonnekiKariKashiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbNikiHikakuShisanhyoGensonSonshitsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optNikiHikakuShisanhyoGensonSonshitsuKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNikiHikakuShisanhyoGensonSonshitsuKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclNikiHikakuShisanhyoGensonSonshitsuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbNikiHikakuShisanhyoZandakaNashiKamokuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optNikiHikakuShisanhyoZandakaNashiKamokuKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNikiHikakuShisanhyoZandakaNashiKamokuKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbNikiHikakuShisanhyoHojoMeisaiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlNikiHikakuShisanhyoZandakaNashiHojoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optNikiHikakuShisanhyoZandakaNashiHojoKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNikiHikakuShisanhyoZandakaNashiHojoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlNikiHikakuShisanhyoHojoMeisaiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optNikiHikakuShisanhyoHojoMeisaiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNikiHikakuShisanhyoHojoMeisaiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclNikiHikakuShisanhyoZandakaNashiHojoKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbNikiHikakuShisanhyoFukugokanjoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optNikiHikakuShisanhyoFukugokanjoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNikiHikakuShisanhyoFukugokanjoKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclNikiHikakuShisanhyoFukugokanjoKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbNikiHikakuShisanhyoShutsuryokuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlNikiHikakuShisanhyoJimushoNameOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optNikiHikakuShisanhyoJimushoNameOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNikiHikakuShisanhyoJimushoNameOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlNikiHikakuShisanhyoKomonsakiNumberOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optNikiHikakuShisanhyoKomonsakiNumberOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNikiHikakuShisanhyoKomonsakiNumberOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclNikiHikakuShisanhyoJimushoNameOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclNikiHikakuShisanhyoKomonsakiNumberOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        CType(Me.gpbNikiHikakuShisanhyoSonnekiKariKashiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNikiHikakuShisanhyoSonnekiKariKashiKbn.SuspendLayout()
        CType(Me.gpbNikiHikakuShisanhyoGensonSonshitsuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNikiHikakuShisanhyoGensonSonshitsuKbn.SuspendLayout()
        CType(Me.gpbNikiHikakuShisanhyoZandakaNashiKamokuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNikiHikakuShisanhyoZandakaNashiKamokuKbn.SuspendLayout()
        CType(Me.gpbNikiHikakuShisanhyoHojoMeisaiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNikiHikakuShisanhyoHojoMeisaiKbn.SuspendLayout()
        Me.pnlNikiHikakuShisanhyoZandakaNashiHojoKbn.SuspendLayout()
        Me.pnlNikiHikakuShisanhyoHojoMeisaiKbn.SuspendLayout()
        CType(Me.gpbNikiHikakuShisanhyoFukugokanjoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNikiHikakuShisanhyoFukugokanjoKbn.SuspendLayout()
        CType(Me.gpbNikiHikakuShisanhyoShutsuryokuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNikiHikakuShisanhyoShutsuryokuKbn.SuspendLayout()
        Me.pnlNikiHikakuShisanhyoJimushoNameOutputKbn.SuspendLayout()
        Me.pnlNikiHikakuShisanhyoKomonsakiNumberOutputKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.TabIndex = 6
        '
        'lblTitle
        '
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(280, 20)
        Me.lblTitle.TabIndex = 60
        Me.lblTitle.Text = "二期比較試算表出力様式設定"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.DockPadding.All = 1
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 62
        Me.uclFixGuide.TabStop = False
        '
        'gpbNikiHikakuShisanhyoSonnekiKariKashiKbn
        '
        Me.gpbNikiHikakuShisanhyoSonnekiKariKashiKbn.Controls.Add(Me.optNikiHikakuShisanhyoSonnekiKariKashiKbn1)
        Me.gpbNikiHikakuShisanhyoSonnekiKariKashiKbn.Controls.Add(Me.optNikiHikakuShisanhyoSonnekiKariKashiKbn0)
        Me.gpbNikiHikakuShisanhyoSonnekiKariKashiKbn.Controls.Add(Me.uclNikiHikakuShisanhyoSonnekiKariKashiKbn)
        Me.gpbNikiHikakuShisanhyoSonnekiKariKashiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbNikiHikakuShisanhyoSonnekiKariKashiKbn.HeaderAppearance = Appearance2
        Me.gpbNikiHikakuShisanhyoSonnekiKariKashiKbn.Location = New System.Drawing.Point(24, 256)
        Me.gpbNikiHikakuShisanhyoSonnekiKariKashiKbn.Name = "gpbNikiHikakuShisanhyoSonnekiKariKashiKbn"
        Me.gpbNikiHikakuShisanhyoSonnekiKariKashiKbn.Size = New System.Drawing.Size(440, 80)
        Me.gpbNikiHikakuShisanhyoSonnekiKariKashiKbn.SupportThemes = False
        Me.gpbNikiHikakuShisanhyoSonnekiKariKashiKbn.TabIndex = 3
        Me.gpbNikiHikakuShisanhyoSonnekiKariKashiKbn.Text = "損益計算書小計欄の貸借金額"
        '
        'optNikiHikakuShisanhyoSonnekiKariKashiKbn1
        '
        Me.optNikiHikakuShisanhyoSonnekiKariKashiKbn1.Location = New System.Drawing.Point(112, 48)
        Me.optNikiHikakuShisanhyoSonnekiKariKashiKbn1.Name = "optNikiHikakuShisanhyoSonnekiKariKashiKbn1"
        Me.optNikiHikakuShisanhyoSonnekiKariKashiKbn1.Size = New System.Drawing.Size(208, 20)
        Me.optNikiHikakuShisanhyoSonnekiKariKashiKbn1.TabIndex = 1
        Me.optNikiHikakuShisanhyoSonnekiKariKashiKbn1.Text = "借方貸方の発生金額を出力"
        '
        'optNikiHikakuShisanhyoSonnekiKariKashiKbn0
        '
        Me.optNikiHikakuShisanhyoSonnekiKariKashiKbn0.Location = New System.Drawing.Point(112, 24)
        Me.optNikiHikakuShisanhyoSonnekiKariKashiKbn0.Name = "optNikiHikakuShisanhyoSonnekiKariKashiKbn0"
        Me.optNikiHikakuShisanhyoSonnekiKariKashiKbn0.Size = New System.Drawing.Size(112, 20)
        Me.optNikiHikakuShisanhyoSonnekiKariKashiKbn0.TabIndex = 0
        Me.optNikiHikakuShisanhyoSonnekiKariKashiKbn0.Text = "相殺して出力"
        '
        'uclNikiHikakuShisanhyoSonnekiKariKashiKbn
        '
        Me.uclNikiHikakuShisanhyoSonnekiKariKashiKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclNikiHikakuShisanhyoSonnekiKariKashiKbn.Name = "uclNikiHikakuShisanhyoSonnekiKariKashiKbn"
        Me.uclNikiHikakuShisanhyoSonnekiKariKashiKbn.Size = New System.Drawing.Size(88, 20)
        Me.uclNikiHikakuShisanhyoSonnekiKariKashiKbn.TabIndex = 1
        Me.uclNikiHikakuShisanhyoSonnekiKariKashiKbn.TabStop = False
        Me.uclNikiHikakuShisanhyoSonnekiKariKashiKbn.Text = "出力方法"
        '
        'gpbNikiHikakuShisanhyoGensonSonshitsuKbn
        '
        Me.gpbNikiHikakuShisanhyoGensonSonshitsuKbn.Controls.Add(Me.optNikiHikakuShisanhyoGensonSonshitsuKbn1)
        Me.gpbNikiHikakuShisanhyoGensonSonshitsuKbn.Controls.Add(Me.optNikiHikakuShisanhyoGensonSonshitsuKbn0)
        Me.gpbNikiHikakuShisanhyoGensonSonshitsuKbn.Controls.Add(Me.uclNikiHikakuShisanhyoGensonSonshitsuKbn)
        Me.gpbNikiHikakuShisanhyoGensonSonshitsuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbNikiHikakuShisanhyoGensonSonshitsuKbn.HeaderAppearance = Appearance3
        Me.gpbNikiHikakuShisanhyoGensonSonshitsuKbn.Location = New System.Drawing.Point(24, 192)
        Me.gpbNikiHikakuShisanhyoGensonSonshitsuKbn.Name = "gpbNikiHikakuShisanhyoGensonSonshitsuKbn"
        Me.gpbNikiHikakuShisanhyoGensonSonshitsuKbn.Size = New System.Drawing.Size(440, 56)
        Me.gpbNikiHikakuShisanhyoGensonSonshitsuKbn.SupportThemes = False
        Me.gpbNikiHikakuShisanhyoGensonSonshitsuKbn.TabIndex = 2
        Me.gpbNikiHikakuShisanhyoGensonSonshitsuKbn.Text = "減損損失累計額"
        '
        'optNikiHikakuShisanhyoGensonSonshitsuKbn1
        '
        Me.optNikiHikakuShisanhyoGensonSonshitsuKbn1.Location = New System.Drawing.Point(304, 24)
        Me.optNikiHikakuShisanhyoGensonSonshitsuKbn1.Name = "optNikiHikakuShisanhyoGensonSonshitsuKbn1"
        Me.optNikiHikakuShisanhyoGensonSonshitsuKbn1.Size = New System.Drawing.Size(66, 20)
        Me.optNikiHikakuShisanhyoGensonSonshitsuKbn1.TabIndex = 1
        Me.optNikiHikakuShisanhyoGensonSonshitsuKbn1.Text = "いいえ"
        '
        'optNikiHikakuShisanhyoGensonSonshitsuKbn0
        '
        Me.optNikiHikakuShisanhyoGensonSonshitsuKbn0.Location = New System.Drawing.Point(216, 24)
        Me.optNikiHikakuShisanhyoGensonSonshitsuKbn0.Name = "optNikiHikakuShisanhyoGensonSonshitsuKbn0"
        Me.optNikiHikakuShisanhyoGensonSonshitsuKbn0.Size = New System.Drawing.Size(54, 20)
        Me.optNikiHikakuShisanhyoGensonSonshitsuKbn0.TabIndex = 0
        Me.optNikiHikakuShisanhyoGensonSonshitsuKbn0.Text = "はい"
        '
        'uclNikiHikakuShisanhyoGensonSonshitsuKbn
        '
        Me.uclNikiHikakuShisanhyoGensonSonshitsuKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclNikiHikakuShisanhyoGensonSonshitsuKbn.Name = "uclNikiHikakuShisanhyoGensonSonshitsuKbn"
        Me.uclNikiHikakuShisanhyoGensonSonshitsuKbn.Size = New System.Drawing.Size(192, 20)
        Me.uclNikiHikakuShisanhyoGensonSonshitsuKbn.TabIndex = 1
        Me.uclNikiHikakuShisanhyoGensonSonshitsuKbn.TabStop = False
        Me.uclNikiHikakuShisanhyoGensonSonshitsuKbn.Text = "減価償却累計額と合算する"
        '
        'gpbNikiHikakuShisanhyoZandakaNashiKamokuKbn
        '
        Me.gpbNikiHikakuShisanhyoZandakaNashiKamokuKbn.Controls.Add(Me.optNikiHikakuShisanhyoZandakaNashiKamokuKbn1)
        Me.gpbNikiHikakuShisanhyoZandakaNashiKamokuKbn.Controls.Add(Me.optNikiHikakuShisanhyoZandakaNashiKamokuKbn0)
        Me.gpbNikiHikakuShisanhyoZandakaNashiKamokuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbNikiHikakuShisanhyoZandakaNashiKamokuKbn.HeaderAppearance = Appearance4
        Me.gpbNikiHikakuShisanhyoZandakaNashiKamokuKbn.Location = New System.Drawing.Point(24, 128)
        Me.gpbNikiHikakuShisanhyoZandakaNashiKamokuKbn.Name = "gpbNikiHikakuShisanhyoZandakaNashiKamokuKbn"
        Me.gpbNikiHikakuShisanhyoZandakaNashiKamokuKbn.Size = New System.Drawing.Size(272, 56)
        Me.gpbNikiHikakuShisanhyoZandakaNashiKamokuKbn.SupportThemes = False
        Me.gpbNikiHikakuShisanhyoZandakaNashiKamokuKbn.TabIndex = 1
        Me.gpbNikiHikakuShisanhyoZandakaNashiKamokuKbn.Text = "残高のない科目"
        '
        'optNikiHikakuShisanhyoZandakaNashiKamokuKbn1
        '
        Me.optNikiHikakuShisanhyoZandakaNashiKamokuKbn1.Location = New System.Drawing.Point(120, 24)
        Me.optNikiHikakuShisanhyoZandakaNashiKamokuKbn1.Name = "optNikiHikakuShisanhyoZandakaNashiKamokuKbn1"
        Me.optNikiHikakuShisanhyoZandakaNashiKamokuKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optNikiHikakuShisanhyoZandakaNashiKamokuKbn1.TabIndex = 1
        Me.optNikiHikakuShisanhyoZandakaNashiKamokuKbn1.Text = "出力する"
        '
        'optNikiHikakuShisanhyoZandakaNashiKamokuKbn0
        '
        Me.optNikiHikakuShisanhyoZandakaNashiKamokuKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optNikiHikakuShisanhyoZandakaNashiKamokuKbn0.Name = "optNikiHikakuShisanhyoZandakaNashiKamokuKbn0"
        Me.optNikiHikakuShisanhyoZandakaNashiKamokuKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optNikiHikakuShisanhyoZandakaNashiKamokuKbn0.TabIndex = 0
        Me.optNikiHikakuShisanhyoZandakaNashiKamokuKbn0.Text = "出力しない"
        '
        'gpbNikiHikakuShisanhyoHojoMeisaiKbn
        '
        Me.gpbNikiHikakuShisanhyoHojoMeisaiKbn.Controls.Add(Me.pnlNikiHikakuShisanhyoZandakaNashiHojoKbn)
        Me.gpbNikiHikakuShisanhyoHojoMeisaiKbn.Controls.Add(Me.pnlNikiHikakuShisanhyoHojoMeisaiKbn)
        Me.gpbNikiHikakuShisanhyoHojoMeisaiKbn.Controls.Add(Me.uclNikiHikakuShisanhyoZandakaNashiHojoKbn)
        Me.gpbNikiHikakuShisanhyoHojoMeisaiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbNikiHikakuShisanhyoHojoMeisaiKbn.HeaderAppearance = Appearance5
        Me.gpbNikiHikakuShisanhyoHojoMeisaiKbn.Location = New System.Drawing.Point(24, 408)
        Me.gpbNikiHikakuShisanhyoHojoMeisaiKbn.Name = "gpbNikiHikakuShisanhyoHojoMeisaiKbn"
        Me.gpbNikiHikakuShisanhyoHojoMeisaiKbn.Size = New System.Drawing.Size(440, 82)
        Me.gpbNikiHikakuShisanhyoHojoMeisaiKbn.SupportThemes = False
        Me.gpbNikiHikakuShisanhyoHojoMeisaiKbn.TabIndex = 5
        Me.gpbNikiHikakuShisanhyoHojoMeisaiKbn.Text = "補助明細"
        '
        'pnlNikiHikakuShisanhyoZandakaNashiHojoKbn
        '
        Me.pnlNikiHikakuShisanhyoZandakaNashiHojoKbn.Controls.Add(Me.optNikiHikakuShisanhyoZandakaNashiHojoKbn0)
        Me.pnlNikiHikakuShisanhyoZandakaNashiHojoKbn.Controls.Add(Me.optNikiHikakuShisanhyoZandakaNashiHojoKbn1)
        Me.pnlNikiHikakuShisanhyoZandakaNashiHojoKbn.Location = New System.Drawing.Point(272, 48)
        Me.pnlNikiHikakuShisanhyoZandakaNashiHojoKbn.Name = "pnlNikiHikakuShisanhyoZandakaNashiHojoKbn"
        Me.pnlNikiHikakuShisanhyoZandakaNashiHojoKbn.Size = New System.Drawing.Size(160, 20)
        Me.pnlNikiHikakuShisanhyoZandakaNashiHojoKbn.TabIndex = 1
        '
        'optNikiHikakuShisanhyoZandakaNashiHojoKbn0
        '
        Me.optNikiHikakuShisanhyoZandakaNashiHojoKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optNikiHikakuShisanhyoZandakaNashiHojoKbn0.Name = "optNikiHikakuShisanhyoZandakaNashiHojoKbn0"
        Me.optNikiHikakuShisanhyoZandakaNashiHojoKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optNikiHikakuShisanhyoZandakaNashiHojoKbn0.TabIndex = 0
        Me.optNikiHikakuShisanhyoZandakaNashiHojoKbn0.Text = "はい"
        '
        'optNikiHikakuShisanhyoZandakaNashiHojoKbn1
        '
        Me.optNikiHikakuShisanhyoZandakaNashiHojoKbn1.Location = New System.Drawing.Point(88, 0)
        Me.optNikiHikakuShisanhyoZandakaNashiHojoKbn1.Name = "optNikiHikakuShisanhyoZandakaNashiHojoKbn1"
        Me.optNikiHikakuShisanhyoZandakaNashiHojoKbn1.Size = New System.Drawing.Size(66, 20)
        Me.optNikiHikakuShisanhyoZandakaNashiHojoKbn1.TabIndex = 1
        Me.optNikiHikakuShisanhyoZandakaNashiHojoKbn1.Text = "いいえ"
        '
        'pnlNikiHikakuShisanhyoHojoMeisaiKbn
        '
        Me.pnlNikiHikakuShisanhyoHojoMeisaiKbn.Controls.Add(Me.optNikiHikakuShisanhyoHojoMeisaiKbn0)
        Me.pnlNikiHikakuShisanhyoHojoMeisaiKbn.Controls.Add(Me.optNikiHikakuShisanhyoHojoMeisaiKbn1)
        Me.pnlNikiHikakuShisanhyoHojoMeisaiKbn.Location = New System.Drawing.Point(16, 24)
        Me.pnlNikiHikakuShisanhyoHojoMeisaiKbn.Name = "pnlNikiHikakuShisanhyoHojoMeisaiKbn"
        Me.pnlNikiHikakuShisanhyoHojoMeisaiKbn.Size = New System.Drawing.Size(192, 20)
        Me.pnlNikiHikakuShisanhyoHojoMeisaiKbn.TabIndex = 0
        '
        'optNikiHikakuShisanhyoHojoMeisaiKbn0
        '
        Me.optNikiHikakuShisanhyoHojoMeisaiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optNikiHikakuShisanhyoHojoMeisaiKbn0.Name = "optNikiHikakuShisanhyoHojoMeisaiKbn0"
        Me.optNikiHikakuShisanhyoHojoMeisaiKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optNikiHikakuShisanhyoHojoMeisaiKbn0.TabIndex = 0
        Me.optNikiHikakuShisanhyoHojoMeisaiKbn0.Text = "出力しない"
        '
        'optNikiHikakuShisanhyoHojoMeisaiKbn1
        '
        Me.optNikiHikakuShisanhyoHojoMeisaiKbn1.Location = New System.Drawing.Point(104, 0)
        Me.optNikiHikakuShisanhyoHojoMeisaiKbn1.Name = "optNikiHikakuShisanhyoHojoMeisaiKbn1"
        Me.optNikiHikakuShisanhyoHojoMeisaiKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optNikiHikakuShisanhyoHojoMeisaiKbn1.TabIndex = 1
        Me.optNikiHikakuShisanhyoHojoMeisaiKbn1.Text = "出力する"
        '
        'uclNikiHikakuShisanhyoZandakaNashiHojoKbn
        '
        Me.uclNikiHikakuShisanhyoZandakaNashiHojoKbn.Location = New System.Drawing.Point(56, 48)
        Me.uclNikiHikakuShisanhyoZandakaNashiHojoKbn.Name = "uclNikiHikakuShisanhyoZandakaNashiHojoKbn"
        Me.uclNikiHikakuShisanhyoZandakaNashiHojoKbn.Size = New System.Drawing.Size(208, 20)
        Me.uclNikiHikakuShisanhyoZandakaNashiHojoKbn.TabIndex = 2
        Me.uclNikiHikakuShisanhyoZandakaNashiHojoKbn.TabStop = False
        Me.uclNikiHikakuShisanhyoZandakaNashiHojoKbn.Text = "残高のない補助も出力する"
        '
        'gpbNikiHikakuShisanhyoFukugokanjoKbn
        '
        Me.gpbNikiHikakuShisanhyoFukugokanjoKbn.Controls.Add(Me.optNikiHikakuShisanhyoFukugokanjoKbn1)
        Me.gpbNikiHikakuShisanhyoFukugokanjoKbn.Controls.Add(Me.optNikiHikakuShisanhyoFukugokanjoKbn0)
        Me.gpbNikiHikakuShisanhyoFukugokanjoKbn.Controls.Add(Me.uclNikiHikakuShisanhyoFukugokanjoKbn)
        Me.gpbNikiHikakuShisanhyoFukugokanjoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance6.ForeColor = System.Drawing.Color.Blue
        Me.gpbNikiHikakuShisanhyoFukugokanjoKbn.HeaderAppearance = Appearance6
        Me.gpbNikiHikakuShisanhyoFukugokanjoKbn.Location = New System.Drawing.Point(24, 344)
        Me.gpbNikiHikakuShisanhyoFukugokanjoKbn.Name = "gpbNikiHikakuShisanhyoFukugokanjoKbn"
        Me.gpbNikiHikakuShisanhyoFukugokanjoKbn.Size = New System.Drawing.Size(440, 56)
        Me.gpbNikiHikakuShisanhyoFukugokanjoKbn.SupportThemes = False
        Me.gpbNikiHikakuShisanhyoFukugokanjoKbn.TabIndex = 4
        Me.gpbNikiHikakuShisanhyoFukugokanjoKbn.Text = "複合(諸口)勘定に発生がある場合"
        '
        'optNikiHikakuShisanhyoFukugokanjoKbn1
        '
        Me.optNikiHikakuShisanhyoFukugokanjoKbn1.Location = New System.Drawing.Point(304, 24)
        Me.optNikiHikakuShisanhyoFukugokanjoKbn1.Name = "optNikiHikakuShisanhyoFukugokanjoKbn1"
        Me.optNikiHikakuShisanhyoFukugokanjoKbn1.Size = New System.Drawing.Size(66, 20)
        Me.optNikiHikakuShisanhyoFukugokanjoKbn1.TabIndex = 1
        Me.optNikiHikakuShisanhyoFukugokanjoKbn1.Text = "いいえ"
        '
        'optNikiHikakuShisanhyoFukugokanjoKbn0
        '
        Me.optNikiHikakuShisanhyoFukugokanjoKbn0.Location = New System.Drawing.Point(216, 24)
        Me.optNikiHikakuShisanhyoFukugokanjoKbn0.Name = "optNikiHikakuShisanhyoFukugokanjoKbn0"
        Me.optNikiHikakuShisanhyoFukugokanjoKbn0.Size = New System.Drawing.Size(54, 20)
        Me.optNikiHikakuShisanhyoFukugokanjoKbn0.TabIndex = 0
        Me.optNikiHikakuShisanhyoFukugokanjoKbn0.Text = "はい"
        '
        'uclNikiHikakuShisanhyoFukugokanjoKbn
        '
        Me.uclNikiHikakuShisanhyoFukugokanjoKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclNikiHikakuShisanhyoFukugokanjoKbn.Name = "uclNikiHikakuShisanhyoFukugokanjoKbn"
        Me.uclNikiHikakuShisanhyoFukugokanjoKbn.Size = New System.Drawing.Size(192, 20)
        Me.uclNikiHikakuShisanhyoFukugokanjoKbn.TabIndex = 1
        Me.uclNikiHikakuShisanhyoFukugokanjoKbn.TabStop = False
        Me.uclNikiHikakuShisanhyoFukugokanjoKbn.Text = "科目明細を出力する"
        '
        'gpbNikiHikakuShisanhyoShutsuryokuKbn
        '
        Me.gpbNikiHikakuShisanhyoShutsuryokuKbn.Controls.Add(Me.pnlNikiHikakuShisanhyoJimushoNameOutputKbn)
        Me.gpbNikiHikakuShisanhyoShutsuryokuKbn.Controls.Add(Me.pnlNikiHikakuShisanhyoKomonsakiNumberOutputKbn)
        Me.gpbNikiHikakuShisanhyoShutsuryokuKbn.Controls.Add(Me.uclNikiHikakuShisanhyoJimushoNameOutputKbn)
        Me.gpbNikiHikakuShisanhyoShutsuryokuKbn.Controls.Add(Me.uclNikiHikakuShisanhyoKomonsakiNumberOutputKbn)
        Me.gpbNikiHikakuShisanhyoShutsuryokuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance7.ForeColor = System.Drawing.Color.Blue
        Me.gpbNikiHikakuShisanhyoShutsuryokuKbn.HeaderAppearance = Appearance7
        Me.gpbNikiHikakuShisanhyoShutsuryokuKbn.Location = New System.Drawing.Point(24, 40)
        Me.gpbNikiHikakuShisanhyoShutsuryokuKbn.Name = "gpbNikiHikakuShisanhyoShutsuryokuKbn"
        Me.gpbNikiHikakuShisanhyoShutsuryokuKbn.Size = New System.Drawing.Size(440, 80)
        Me.gpbNikiHikakuShisanhyoShutsuryokuKbn.SupportThemes = False
        Me.gpbNikiHikakuShisanhyoShutsuryokuKbn.TabIndex = 0
        Me.gpbNikiHikakuShisanhyoShutsuryokuKbn.Text = "出力選択"
        '
        'pnlNikiHikakuShisanhyoJimushoNameOutputKbn
        '
        Me.pnlNikiHikakuShisanhyoJimushoNameOutputKbn.Controls.Add(Me.optNikiHikakuShisanhyoJimushoNameOutputKbn1)
        Me.pnlNikiHikakuShisanhyoJimushoNameOutputKbn.Controls.Add(Me.optNikiHikakuShisanhyoJimushoNameOutputKbn0)
        Me.pnlNikiHikakuShisanhyoJimushoNameOutputKbn.Location = New System.Drawing.Point(152, 47)
        Me.pnlNikiHikakuShisanhyoJimushoNameOutputKbn.Name = "pnlNikiHikakuShisanhyoJimushoNameOutputKbn"
        Me.pnlNikiHikakuShisanhyoJimushoNameOutputKbn.Size = New System.Drawing.Size(184, 20)
        Me.pnlNikiHikakuShisanhyoJimushoNameOutputKbn.TabIndex = 15
        '
        'optNikiHikakuShisanhyoJimushoNameOutputKbn1
        '
        Me.optNikiHikakuShisanhyoJimushoNameOutputKbn1.Location = New System.Drawing.Point(105, 0)
        Me.optNikiHikakuShisanhyoJimushoNameOutputKbn1.Name = "optNikiHikakuShisanhyoJimushoNameOutputKbn1"
        Me.optNikiHikakuShisanhyoJimushoNameOutputKbn1.Size = New System.Drawing.Size(96, 20)
        Me.optNikiHikakuShisanhyoJimushoNameOutputKbn1.TabIndex = 6
        Me.optNikiHikakuShisanhyoJimushoNameOutputKbn1.TabStop = True
        Me.optNikiHikakuShisanhyoJimushoNameOutputKbn1.Text = "出力する"
        '
        'optNikiHikakuShisanhyoJimushoNameOutputKbn0
        '
        Me.optNikiHikakuShisanhyoJimushoNameOutputKbn0.Location = New System.Drawing.Point(8, 0)
        Me.optNikiHikakuShisanhyoJimushoNameOutputKbn0.Name = "optNikiHikakuShisanhyoJimushoNameOutputKbn0"
        Me.optNikiHikakuShisanhyoJimushoNameOutputKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optNikiHikakuShisanhyoJimushoNameOutputKbn0.TabIndex = 5
        Me.optNikiHikakuShisanhyoJimushoNameOutputKbn0.TabStop = True
        Me.optNikiHikakuShisanhyoJimushoNameOutputKbn0.Text = "出力しない"
        '
        'pnlNikiHikakuShisanhyoKomonsakiNumberOutputKbn
        '
        Me.pnlNikiHikakuShisanhyoKomonsakiNumberOutputKbn.Controls.Add(Me.optNikiHikakuShisanhyoKomonsakiNumberOutputKbn1)
        Me.pnlNikiHikakuShisanhyoKomonsakiNumberOutputKbn.Controls.Add(Me.optNikiHikakuShisanhyoKomonsakiNumberOutputKbn0)
        Me.pnlNikiHikakuShisanhyoKomonsakiNumberOutputKbn.Location = New System.Drawing.Point(152, 23)
        Me.pnlNikiHikakuShisanhyoKomonsakiNumberOutputKbn.Name = "pnlNikiHikakuShisanhyoKomonsakiNumberOutputKbn"
        Me.pnlNikiHikakuShisanhyoKomonsakiNumberOutputKbn.Size = New System.Drawing.Size(184, 20)
        Me.pnlNikiHikakuShisanhyoKomonsakiNumberOutputKbn.TabIndex = 14
        '
        'optNikiHikakuShisanhyoKomonsakiNumberOutputKbn1
        '
        Me.optNikiHikakuShisanhyoKomonsakiNumberOutputKbn1.Location = New System.Drawing.Point(105, 0)
        Me.optNikiHikakuShisanhyoKomonsakiNumberOutputKbn1.Name = "optNikiHikakuShisanhyoKomonsakiNumberOutputKbn1"
        Me.optNikiHikakuShisanhyoKomonsakiNumberOutputKbn1.Size = New System.Drawing.Size(96, 20)
        Me.optNikiHikakuShisanhyoKomonsakiNumberOutputKbn1.TabIndex = 3
        Me.optNikiHikakuShisanhyoKomonsakiNumberOutputKbn1.TabStop = True
        Me.optNikiHikakuShisanhyoKomonsakiNumberOutputKbn1.Text = "出力する"
        '
        'optNikiHikakuShisanhyoKomonsakiNumberOutputKbn0
        '
        Me.optNikiHikakuShisanhyoKomonsakiNumberOutputKbn0.Location = New System.Drawing.Point(8, 0)
        Me.optNikiHikakuShisanhyoKomonsakiNumberOutputKbn0.Name = "optNikiHikakuShisanhyoKomonsakiNumberOutputKbn0"
        Me.optNikiHikakuShisanhyoKomonsakiNumberOutputKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optNikiHikakuShisanhyoKomonsakiNumberOutputKbn0.TabIndex = 2
        Me.optNikiHikakuShisanhyoKomonsakiNumberOutputKbn0.TabStop = True
        Me.optNikiHikakuShisanhyoKomonsakiNumberOutputKbn0.Text = "出力しない"
        '
        'uclNikiHikakuShisanhyoJimushoNameOutputKbn
        '
        Me.uclNikiHikakuShisanhyoJimushoNameOutputKbn.Location = New System.Drawing.Point(16, 48)
        Me.uclNikiHikakuShisanhyoJimushoNameOutputKbn.Name = "uclNikiHikakuShisanhyoJimushoNameOutputKbn"
        Me.uclNikiHikakuShisanhyoJimushoNameOutputKbn.Size = New System.Drawing.Size(136, 16)
        Me.uclNikiHikakuShisanhyoJimushoNameOutputKbn.TabIndex = 4
        Me.uclNikiHikakuShisanhyoJimushoNameOutputKbn.TabStop = False
        Me.uclNikiHikakuShisanhyoJimushoNameOutputKbn.Text = "会計事務所名"
        '
        'uclNikiHikakuShisanhyoKomonsakiNumberOutputKbn
        '
        Me.uclNikiHikakuShisanhyoKomonsakiNumberOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclNikiHikakuShisanhyoKomonsakiNumberOutputKbn.Name = "uclNikiHikakuShisanhyoKomonsakiNumberOutputKbn"
        Me.uclNikiHikakuShisanhyoKomonsakiNumberOutputKbn.Size = New System.Drawing.Size(136, 16)
        Me.uclNikiHikakuShisanhyoKomonsakiNumberOutputKbn.TabIndex = 1
        Me.uclNikiHikakuShisanhyoKomonsakiNumberOutputKbn.TabStop = False
        Me.uclNikiHikakuShisanhyoKomonsakiNumberOutputKbn.Text = "顧問先№"
        '
        'frmZaiFw2NikiHikakuShisanhyoYoshikiSettei
        '
        Me.Controls.Add(Me.gpbNikiHikakuShisanhyoShutsuryokuKbn)
        Me.Controls.Add(Me.gpbNikiHikakuShisanhyoFukugokanjoKbn)
        Me.Controls.Add(Me.gpbNikiHikakuShisanhyoHojoMeisaiKbn)
        Me.Controls.Add(Me.gpbNikiHikakuShisanhyoSonnekiKariKashiKbn)
        Me.Controls.Add(Me.gpbNikiHikakuShisanhyoGensonSonshitsuKbn)
        Me.Controls.Add(Me.gpbNikiHikakuShisanhyoZandakaNashiKamokuKbn)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2NikiHikakuShisanhyoYoshikiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbNikiHikakuShisanhyoZandakaNashiKamokuKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbNikiHikakuShisanhyoGensonSonshitsuKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbNikiHikakuShisanhyoSonnekiKariKashiKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbNikiHikakuShisanhyoHojoMeisaiKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbNikiHikakuShisanhyoFukugokanjoKbn, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbNikiHikakuShisanhyoShutsuryokuKbn, 0)
        CType(Me.gpbNikiHikakuShisanhyoSonnekiKariKashiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNikiHikakuShisanhyoSonnekiKariKashiKbn.ResumeLayout(False)
        CType(Me.gpbNikiHikakuShisanhyoGensonSonshitsuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNikiHikakuShisanhyoGensonSonshitsuKbn.ResumeLayout(False)
        CType(Me.gpbNikiHikakuShisanhyoZandakaNashiKamokuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNikiHikakuShisanhyoZandakaNashiKamokuKbn.ResumeLayout(False)
        CType(Me.gpbNikiHikakuShisanhyoHojoMeisaiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNikiHikakuShisanhyoHojoMeisaiKbn.ResumeLayout(False)
        Me.pnlNikiHikakuShisanhyoZandakaNashiHojoKbn.ResumeLayout(False)
        Me.pnlNikiHikakuShisanhyoHojoMeisaiKbn.ResumeLayout(False)
        CType(Me.gpbNikiHikakuShisanhyoFukugokanjoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNikiHikakuShisanhyoFukugokanjoKbn.ResumeLayout(False)
        CType(Me.gpbNikiHikakuShisanhyoShutsuryokuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNikiHikakuShisanhyoShutsuryokuKbn.ResumeLayout(False)
        Me.pnlNikiHikakuShisanhyoJimushoNameOutputKbn.ResumeLayout(False)
        Me.pnlNikiHikakuShisanhyoKomonsakiNumberOutputKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents gpbNikiHikakuShisanhyoSonnekiKariKashiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optNikiHikakuShisanhyoSonnekiKariKashiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optNikiHikakuShisanhyoSonnekiKariKashiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclNikiHikakuShisanhyoSonnekiKariKashiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbNikiHikakuShisanhyoGensonSonshitsuKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optNikiHikakuShisanhyoGensonSonshitsuKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optNikiHikakuShisanhyoGensonSonshitsuKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclNikiHikakuShisanhyoGensonSonshitsuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbNikiHikakuShisanhyoZandakaNashiKamokuKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optNikiHikakuShisanhyoZandakaNashiKamokuKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optNikiHikakuShisanhyoZandakaNashiKamokuKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbNikiHikakuShisanhyoHojoMeisaiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlNikiHikakuShisanhyoZandakaNashiHojoKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optNikiHikakuShisanhyoZandakaNashiHojoKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optNikiHikakuShisanhyoZandakaNashiHojoKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlNikiHikakuShisanhyoHojoMeisaiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optNikiHikakuShisanhyoHojoMeisaiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optNikiHikakuShisanhyoHojoMeisaiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclNikiHikakuShisanhyoZandakaNashiHojoKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbNikiHikakuShisanhyoFukugokanjoKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optNikiHikakuShisanhyoFukugokanjoKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optNikiHikakuShisanhyoFukugokanjoKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclNikiHikakuShisanhyoFukugokanjoKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbNikiHikakuShisanhyoShutsuryokuKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optNikiHikakuShisanhyoJimushoNameOutputKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optNikiHikakuShisanhyoJimushoNameOutputKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optNikiHikakuShisanhyoKomonsakiNumberOutputKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optNikiHikakuShisanhyoKomonsakiNumberOutputKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclNikiHikakuShisanhyoJimushoNameOutputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclNikiHikakuShisanhyoKomonsakiNumberOutputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlNikiHikakuShisanhyoJimushoNameOutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlNikiHikakuShisanhyoKomonsakiNumberOutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
End Class
